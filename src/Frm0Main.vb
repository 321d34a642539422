''' <summary>
''' The main window. It makes the soft cost and hard cost screens once and hands out the totals
''' that their Calculate subs leave in SoftCostTotal and HardCostTotal.
''' </summary>
Public Class Frm0Main
    Public SoftCostTotal As Single
    Public HardCostTotal As Single

    Private Sub Frm0Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MainForm = Me
        ' These screens hide instead of disposing, so what is typed in them stays.
        FormSoftCost = New Frm1SoftCost
        FormHardCost = New Frm3HardCost
    End Sub

    Private Sub BtnSoftCost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSoftCost.Click
        FormSoftCost.Show()
        FormSoftCost.BringToFront()
    End Sub

    Private Sub BtnHardCost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHardCost.Click
        FormHardCost.Show()
        FormHardCost.BringToFront()
    End Sub

    Private Sub BtnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHelp.Click
        FormHelp = New Frm4Help
        FormHelp.Show()
    End Sub

    Private Sub BtnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAbout.Click
        FormAbout = New Frm2About
        FormAbout.Show()
    End Sub
End Class
