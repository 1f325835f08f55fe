Public Class Form99

    Public Sub New()
        MyBase.New()

        '此為 Windows Form 設計工具所需的呼叫。
        InitializeComponent()

        '在 InitializeComponent() 呼叫之後加入任何建構函式程式碼

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Fm26.Show()
        ' Hide, not Close, so the shared Fm99 can reappear.
        Me.Hide()
    End Sub
End Class
