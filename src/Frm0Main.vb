''' <summary>
''' The main window. It makes the soft cost and hard cost screens once and hands out the totals
''' that their Calculate subs leave in SoftCostTotal and HardCostTotal.
''' </summary>
Public Class Frm0Main
    Public SoftCostTotal As Decimal
    Public HardCostTotal As Decimal

    Private Sub Frm0Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MainForm = Me
        ' These screens hide instead of disposing, so what is typed in them stays.
        FormSoftCost = New Frm1SoftCost
        FormHardCost = New Frm3HardCost
        FormNewCustProj = New FrmNewCustProj2
        FillCustomers()
    End Sub

    ''' <summary>
    ''' Lists the customers of CustName; the list is read again each time it drops down.
    ''' </summary>
    Private Sub FillCustomers()
        CustNameTableAdapter.Fill(DataSet1.CustName)
        CboCustName.Items.Clear()
        For Each Customer As DataSet1.CustNameRow In DataSet1.CustName
            CboCustName.Items.Add(Customer.CustomerName)
        Next
    End Sub

    Private Sub CboCustName_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboCustName.DropDown
        FillCustomers()
    End Sub

    ''' <summary>
    ''' Lists the chosen customer's projects.
    ''' </summary>
    Private Sub CboCustName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboCustName.SelectedIndexChanged
        CboCustProject.Items.Clear()
        If CboCustName.SelectedIndex < 0 Then Exit Sub
        CustInfoTableAdapter.FillByName(DataSet1.CustInfo, CboCustName.Text)
        For Each Project As DataSet1.CustInfoRow In DataSet1.CustInfo
            CboCustProject.Items.Add(Project.CustomerJob)
        Next
    End Sub

    ''' <summary>
    ''' Loads the chosen project's figures into this window.
    ''' </summary>
    Private Sub CboCustProject_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboCustProject.SelectedIndexChanged
        If CboCustProject.SelectedIndex < 0 Then Exit Sub
        CustInfoTableAdapter.FillByNameJob(DataSet1.CustInfo, CboCustName.Text, CboCustProject.Text)
        Dim Project As DataSet1.CustInfoRow = DataSet1.CustInfo(0)
        TxtPurchasePrice.Text = Format(Project.PurchasePrice, "Currency")
        TxtFinalSalePrice.Text = Format(Project.SalesPrice, "Currency")
        TxtTotalSoftCost.Text = Format(Project.TotalSoftCost, "Currency")
        TxtTotalHardCost.Text = Format(Project.TotalHardCost, "Currency")
        TxtTotalCost.Text = Format(Project.TotalCost, "Currency")
        TxtNetProfit.Text = Format(Project.NetProfit, "Currency")
        FormSoftCost.FillByProject()
        FormHardCost.FillByProject()
    End Sub

    ''' <summary>
    ''' Adds up the soft and hard costs; total cost = purchase price + soft total + hard total and
    ''' net profit = sale price - total cost.
    ''' </summary>
    Private Sub BtnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCalculate.Click
        FormSoftCost.Calculate()
        FormHardCost.CalculateHardCost()
        TxtTotalSoftCost.Text = Format(SoftCostTotal, "Currency")
        TxtTotalHardCost.Text = Format(HardCostTotal, "Currency")
        Dim TotalCost As Decimal = Amount(TxtPurchasePrice) + SoftCostTotal + HardCostTotal
        TxtTotalCost.Text = Format(TotalCost, "Currency")
        TxtNetProfit.Text = Format(Amount(TxtFinalSalePrice) - TotalCost, "Currency")
    End Sub

    ''' <summary>
    ''' Writes the chosen project's figures, then its soft costs and its hard costs.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        CustInfoTableAdapter.UpdateCusInfo(CboCustName.Text, CboCustProject.Text, Date.Today.ToShortDateString, Amount(TxtPurchasePrice), _
                                           Amount(TxtFinalSalePrice), Amount(TxtTotalSoftCost), Amount(TxtTotalHardCost), _
                                           Amount(TxtTotalCost), Amount(TxtNetProfit))
        FormSoftCost.UpDateSoftCost()
        FormHardCost.UpdateHardCost()
    End Sub

    ''' <summary>
    ''' Empties the lists, the figures here and those on the soft and hard cost screens.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        Clear()
        TxtPurchasePrice.Text = ""
        TxtFinalSalePrice.Text = ""
        TxtTotalSoftCost.Text = ""
        TxtTotalHardCost.Text = ""
        TxtTotalCost.Text = ""
        TxtNetProfit.Text = ""
        FormSoftCost.Clear()
        FormHardCost.Clear()
    End Sub

    ''' <summary>
    ''' Reads the customers again, empties the project list and the text of both lists; the
    ''' figures stay.
    ''' </summary>
    Public Sub Clear()
        FillCustomers()
        CboCustName.Text = ""
        CboCustProject.Items.Clear()
        CboCustProject.Text = ""
    End Sub

    Private Sub BtnDeleteProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDeleteProject.Click
        Dim CustName As String = CboCustName.Text
        Dim CustProject As String = CboCustProject.Text
        If MessageBox.Show("Delete the project " & CustProject & " of " & CustName & "?", "Delete Project", MessageBoxButtons.YesNo, _
                           MessageBoxIcon.Question) = DialogResult.No Then
            Exit Sub
        End If
        CustInfoTableAdapter.DeleteNameJob(CustName, CustProject)
        SoftCostTblTableAdapter.DeleteNameJob(CustName, CustProject)
        HardCostTableAdapter.DeleteNameJob(CustName, CustProject)
        HardCostTwoTableAdapter.DeleteNameJob(CustName, CustProject)
        Clear()
    End Sub

    Private Sub BtnDeleteCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDeleteCustomer.Click
        Dim CustName As String = CboCustName.Text
        If MessageBox.Show("Delete the customer " & CustName & " and all its projects?", "Delete Customer", MessageBoxButtons.YesNo, _
                           MessageBoxIcon.Question) = DialogResult.No Then
            Exit Sub
        End If
        CustNameTableAdapter.DeleteName(CustName)
        CustInfoTableAdapter.DeleteCustName(CustName)
        SoftCostTblTableAdapter.DeleteName(CustName)
        HardCostTableAdapter.DeleteName(CustName)
        HardCostTwoTableAdapter.DeleteName(CustName)
        Clear()
    End Sub

    Private Sub BtnSoftCost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSoftCost.Click
        FormSoftCost.Show()
        FormSoftCost.BringToFront()
    End Sub

    Private Sub BtnHardCost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHardCost.Click
        FormHardCost.Show()
        FormHardCost.BringToFront()
    End Sub

    Private Sub BtnNewCustProj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNewCustProj.Click
        FormNewCustProj.Show()
        FormNewCustProj.BringToFront()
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
