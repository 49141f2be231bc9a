' Part of the Visual Studio stand-in: plain objects that play Visual Studio's automation objects
' (EnvDTE), each with only the members that the add-in calls. AutomationProxy hands them to the
' add-in as the EnvDTE interfaces.
Imports System.Reflection
Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies

''' <summary>The base of every object that the add-in receives through AutomationProxy.</summary>
Public MustInherit Class Automation
    Public Function AsProxy() As Object
        Return New AutomationProxy(Me).GetTransparentProxy()
    End Function
End Class

''' <summary>
''' Casts to any interface and forwards each call, by its name, to the plain object behind it.
''' Plain objects and enumerators returned by the call are handed on as proxies too.
''' </summary>
Public Class AutomationProxy
    Inherits RealProxy
    Implements IRemotingTypeInfo

    Private ReadOnly _target As Object

    Public Sub New(ByVal target As Object)
        MyBase.New(GetType(MarshalByRefObject))
        _target = target
    End Sub

    Public Property TypeName As String Implements IRemotingTypeInfo.TypeName

    Public Function CanCastTo(ByVal fromType As Type, ByVal o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
        Return True
    End Function

    Public Overrides Function Invoke(ByVal msg As IMessage) As IMessage
        Dim C As IMethodCallMessage = CType(msg, IMethodCallMessage)
        Dim args As Object() = C.Args
        Try
            Dim flags As BindingFlags = BindingFlags.InvokeMethod
            Dim name As String = C.MethodName
            ' A public field stands for a property: get_X and set_X read and write field X; a
            ' method X stands for an indexed property X.
            If (name.StartsWith("get_") OrElse name.StartsWith("set_")) AndAlso _target.GetType().GetMethods().All(Function(m) m.Name <> name) Then
                If _target.GetType().GetField(name.Substring(4)) IsNot Nothing Then flags = If(name.StartsWith("get_"), BindingFlags.GetField, BindingFlags.SetField)
                name = name.Substring(4)
            End If
            Dim result As Object = _target.GetType().InvokeMember(name, flags Or BindingFlags.Public Or BindingFlags.Instance, Nothing, _target, args)
            Return New ReturnMessage(Wrap(result), args, args.Length, C.LogicalCallContext, C)
        Catch ex As TargetInvocationException
            Return New ReturnMessage(ex.InnerException, C)
        Catch ex As Exception
            Return New ReturnMessage(ex, C)
        End Try
    End Function

    ''' <summary>The plain object behind a proxy that the add-in hands back.</summary>
    Public Shared Function Unwrap(ByVal value As Object) As Object
        If RemotingServices.IsTransparentProxy(value) Then Return CType(RemotingServices.GetRealProxy(value), AutomationProxy)._target
        Return value
    End Function

    Public Shared Function Wrap(ByVal value As Object) As Object
        If TypeOf value Is Automation Then Return CType(value, Automation).AsProxy()
        If TypeOf value Is IEnumerator Then Return New ProxyEnumerator(CType(value, IEnumerator))
        Return value
    End Function

    Private Class ProxyEnumerator
        Implements IEnumerator
        Private ReadOnly _inner As IEnumerator
        Public Sub New(ByVal inner As IEnumerator)
            _inner = inner
        End Sub
        Public ReadOnly Property Current As Object Implements IEnumerator.Current
            Get
                Return Wrap(_inner.Current)
            End Get
        End Property
        Public Function MoveNext() As Boolean Implements IEnumerator.MoveNext
            Return _inner.MoveNext()
        End Function
        Public Sub Reset() Implements IEnumerator.Reset
            _inner.Reset()
        End Sub
    End Class
End Class

''' <summary>A collection of automation objects: Count, Item by 1-based index or by name, and For Each.</summary>
Public Class AutomationList
    Inherits Automation
    Implements IEnumerable

    Public ReadOnly Items As New List(Of Object)

    Public ReadOnly Property Count As Integer
        Get
            Return Items.Count
        End Get
    End Property

    Public Function Item(ByVal index As Object) As Object
        If TypeOf index Is String Then
            Return Items.First(Function(i) CStr(CallByName(i, "Name", CallType.Get)) = CStr(index))
        End If
        Return Items(CInt(index) - 1)
    End Function

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return Items.ToList().GetEnumerator()
    End Function
End Class
