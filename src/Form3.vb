Public Class Form3

    Public Sub New()
        MyBase.New()

        'Этот вызов является обязательным для конструктора форм Windows.
        InitializeComponent()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hides the window and returns OK only under ShowDialog.
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
