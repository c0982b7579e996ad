''' <summary>
''' Dialog form that the user dismisses with its button, reporting OK to whoever opened it.
''' </summary>
Public Class Form4

    Public Sub New()
        MyBase.New()

        'Этот вызов является обязательным для конструктора форм Windows.
        InitializeComponent()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Assigning DialogResult closes a modally shown form, and ShowDialog returns this value to
        ' the caller.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class
