''' <summary>
''' Declares a Windows Forms window class; this declaration adds no members.
''' </summary>
Public Class Form97
    Inherits System.Windows.Forms.Form
End Class
