''' <summary>
''' Declares a Windows Forms window class; this declaration adds no members.
''' </summary>
Public Class Form50
    Inherits System.Windows.Forms.Form
End Class
