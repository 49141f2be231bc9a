''' <summary>
''' A form class whose code adds no members, properties or event handlers.
''' </summary>
Public Class frmBodyText
End Class
