#!/usr/bin/env bash
# bash run.sh test              builds everything and runs all tests
# bash run.sh web [folder] [port]  serves a site (the example by default) through the development web server stand-in
# bash run.sh vs [folder]          opens a site (the example by default) in the Visual Studio stand-in, with the add-in loaded
set -eu
cd "$(dirname "$0")"
export MONO_IOMAP=all
build() {
  for p in tests/*/*.vbproj; do dotnet build -nologo -v q "$p"; done
}
case "${1:-test}" in
  test)
    build
    runner=$(ls -d ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48)/xunit.console.exe
    total=0; failed=0
    for dll in tests/*/bin/Debug/net48/*.Tests.dll; do
      out=$(xvfb-run -a mono "$runner" "$dll" -noshadow -parallel none 2>&1) || true
      echo "$out"
      line=$(echo "$out" | grep -E 'Total: [0-9]+' | tail -n 1)
      [ -n "$line" ] || { echo "no summary from $dll"; exit 1; }
      t=$(echo "$line" | sed -E 's/.*Total: ([0-9]+).*/\1/')
      f=$(echo "$line" | sed -E 's/.*Errors: ([0-9]+), Failed: ([0-9]+), Skipped: ([0-9]+).*/\1+\2+\3/')
      total=$((total + t)); failed=$((failed + f))
    done
    echo "$((total - failed)) passed, $failed failed"
    [ "$failed" -eq 0 ]
    ;;
  web)
    dotnet build -nologo -v q 001_SelvaZaSEOInformer/src/SelvaZaSEOInformer.vbproj
    dotnet build -nologo -v q stubs/DevWebServer/DevWebServer.vbproj
    exec mono stubs/DevWebServer/bin/Debug/net48/DevWebServer.exe "${2:-example}" "${3:-8080}"
    ;;
  vs)
    dotnet build -nologo -v q 001_SelvaZaSEOInformer/src/SelvaZaSEOInformer.vbproj
    dotnet build -nologo -v q stubs/VisualStudio/VisualStudio.vbproj
    dotnet build -nologo -v q stubs/LicenceServer/LicenceServer.vbproj
    # The licence server stand-in listens where VisualStudio.exe.config sends the licence server's address.
    mono stubs/LicenceServer/bin/Debug/net48/LicenceServer.exe 8731 & licence=$!
    trap 'kill $licence' EXIT
    mono stubs/VisualStudio/bin/Debug/net48/VisualStudio.exe "${2:-example}"
    ;;
esac
