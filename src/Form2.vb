Public Class Form2

    Public Sub New()
        MyBase.New()

        'Этот вызов является обязательным для конструктора форм Windows.
        InitializeComponent()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closes only a ShowDialog window; the designer gives Button1 no DialogResult.
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
