Public Class About

    Private Sub About_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Shows the assembly information that the .vbproj sets
        Me.Text = "About " + My.Application.Info.Title
        lbl_Title.Text = My.Application.Info.Title
        lbl_Version.Text = "Version " + My.Application.Info.Version.ToString()
        lbl_Copyright.Text = My.Application.Info.Copyright
        lbl_Description.Text = My.Application.Info.Description
    End Sub

    Private Sub btn_OK_Click(sender As Object, e As EventArgs) Handles btn_OK.Click
        'Closes the dialog box
        Me.Close()
    End Sub
End Class
