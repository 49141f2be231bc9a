' Exception type for SEO statistics errors; declares no members.
Imports Microsoft.VisualBasic

Public Class SEOStatsException


End Class
