''' <summary>
''' Fills an About window from the assembly's information when it loads, and closes it on OK; each
''' click of the main window's About button makes a new instance.
''' </summary>
Public NotInheritable Class Frm2About

    Private Sub Frm2About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set up the dialog text at runtime according to the application's assembly information.
        Me.Text = "About " & My.Application.Info.Title
        ApplicationTitle.Text = My.Application.Info.Title
        ' Version.ToString gives all four parts of the assembly version, joined by dots.
        Version.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        Copyright.Text = My.Application.Info.Copyright
        Description.Text = My.Application.Info.Description
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
