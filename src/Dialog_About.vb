''' <summary>
''' Shows the application's title and version, read from the assembly information, when the dialog
''' loads, and closes the dialog with an OK result when OK is clicked.
''' </summary>
Public Class Dialog_About

    Private Sub Dialog_About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabelTitle.Text = My.Application.Info.Title
        LabelVersion.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

End Class
