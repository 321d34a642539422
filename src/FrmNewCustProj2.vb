' Adds customers and construction cost projects, reading and writing tables in MainForm's DataSet1
' through MainForm's typed table adapters. Load and TxtCust_Enter list customer names from
' CustName, and choosing a customer in the combo fills LBProjects with the CustInfo rows fetched
' for that name. BtnAddCust_Click inserts one CustName row after checking the name against
' LBCustomers. BtnAddProject_Click validates the combo and project text, then inserts one row each
' into CustInfo, SoftCostTbl, HardCost and HardCostTwo, taking every figure from text boxes on
' MainForm, FormSoftCost and FormHardCost. The shared dataset is cleared at several points, so
' rows it held before a save or a focus change do not stay in memory.
Imports System.Data.SqlServerCe
Imports System.Data
Imports System.Data.SqlClient

Public Class FrmNewCustProj2
    ''' <summary>
    ''' BtnAddCust_Click copies this value into IdNumber of each new CustName row, right after
    ''' calling DetermineNewIdNumber. The field is Public, so code outside this form can set it as
    ''' well.
    ''' </summary>
    Public NewIdNumber As Integer
    ''' <summary>
    ''' Created anew each time the title-bar Help button is clicked, and only TxtCust and TxtProj
    ''' are given help strings on it.
    ''' </summary>
    Dim helpProvider1 As HelpProvider
    Dim helpLabel As Label

    ''' <summary>
    ''' Runs when the title-bar Help button is clicked and attaches popup help text to the two input
    ''' boxes. The event is not cancelled, so the form goes on into its help mode, and clicking one
    ''' of these boxes then shows its string.
    ''' </summary>
    Private Sub FrmNewCustProj_HelpButtonClicked(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        Me.helpProvider1 = New HelpProvider
        helpProvider1.SetShowHelp(TxtCust, True)
        helpProvider1.SetHelpString(TxtCust, "Enter the Customer Name here.")
        helpProvider1.SetShowHelp(TxtCust, True)
        helpProvider1.SetHelpString(TxtProj, "Enter the Project Name in this text box, NOT required at this time.")
        helpProvider1.SetShowHelp(TxtProj, True)

    End Sub
    ''' <summary>
    ''' Builds both customer lists from CustName when the form opens. BtnAddCust_Click later treats
    ''' the names in LBCustomers as the names already taken.
    ''' </summary>
    Private Sub FrmNewCustProj_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        LBCustomers.Visible = True
        LBProjects.Visible = True

        ' Fills MainForm's shared CustName table through its adapter; the combo items below are
        ' copied from whatever rows it then holds.
        MainForm.CustNameTableAdapter.Fill(MainForm.DataSet1.CustName)
        Dim ListName As String
        Dim ComboName As String
        Dim I As Integer
        CboChooseCustomer.Items.Clear()
        ' BtnAddProject_Click rejects this exact text as meaning no customer is chosen, and it and
        ' BtnAddCust_Click put the same text back after a save. Every copy of the string must stay
        ' identical, or the check stops matching the placeholder.
        CboChooseCustomer.Text = "Select Customer Name"

        For I = 0 To MainForm.DataSet1.CustName.Count - 1
            ' CStr throws on a null CustomerName, so every CustName row needs a name for this loop
            ' and the ones in BtnAddCust_Click and TxtCust_Enter. With no rows the loop does not
            ' run and the combo shows only its placeholder.
            ComboName = CStr(MainForm.DataSet1.CustName.Rows(I)("CustomerName"))
            CboChooseCustomer.Items.Add(ComboName)
        Next I
        helpLabel = New Label
        helpLabel.Location = New Point(8, 80)
        helpLabel.Size = New Size(272, 72)
        helpLabel.TabIndex = 1
        helpLabel.Text = "Click the Help button in the title bar, " & _
            "then click a control to see a Help tooltip for the control.  " & _
            "Click on a control and press F1 to invoke the Help system with a sample Help file."

        MainForm.CustNameTableAdapter.Fill(MainForm.DataSet1.CustName)

        ' Cleared before listing, so the list holds exactly the rows now in CustName, in table
        ' order, with no leftovers from the designer or an earlier fill.
        LBCustomers.Items.Clear()

        ' The loop covers every CustName row in table order.
        For I = 0 To MainForm.DataSet1.CustName.Count - 1
            ' ListName and ComboName come from the same column, so the combo and LBCustomers show
            ' the same names in the same order.
            ListName = CStr(MainForm.DataSet1.CustName.Rows(I)("CustomerName"))
            LBCustomers.Items.Add(ListName)
        Next I

    End Sub
    ''' <summary>
    ''' BtnAddCust_Click calls this just before it copies NewIdNumber into the new CustName row.
    ''' Whatever NewIdNumber holds after this call returns is the id that gets saved.
    ''' </summary>
    Public Sub DetermineNewIdNumber()

    End Sub

    ''' <summary>
    ''' Adds one customer. Empty text and a name already in LBCustomers are turned away with a
    ''' message. Otherwise one row is inserted through CustNameTableAdapter.Update, and
    ''' CboChooseCustomer is rebuilt from a fresh Fill so the new name can be picked at once.
    ''' </summary>
    Private Sub BtnAddCust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddCust.Click
        Dim I As Integer
        Dim ComboName As String
        Dim NewName As String

        ' Focus is moved off TxtCust first. Then each later TxtCust.Focus call, on the error paths
        ' and at the end, raises TxtCust_Enter again, even when Enter was pressed inside TxtCust
        ' through AcceptButton.
        LBCustomers.Focus()

        ' Only the empty string is refused. A name made of spaces passes, is checked against the
        ' list and is saved as typed.
        If TxtCust.Text = "" Then
            MessageBox.Show("Missing a new Customer Name.", "Missing Customer Name.", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            TxtCust.Focus()
            Exit Sub
        End If

        If TxtCust.Text <> "" Then

            NewName = TxtCust.Text

            ' Checks the names LBCustomers shows rather than querying the database, so the check
            ' is only as current as the last Load or TxtCust_Enter. Example: the list holds Smith
            ' and Jones, and typing Jones matches the second item, which clears TxtCust and
            ' returns before any row is built.
            For I = 0 To LBCustomers.Items.Count - 1

                If NewName = CStr(LBCustomers.Items(I)) Then
                    MessageBox.Show("This Customer Name is already in use. Please choose a different name.", "Used Name", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    TxtCust.Focus()
                    TxtCust.Text = ""
                    Exit Sub
                End If
            Next I

            ' Must run before the next lines read NewIdNumber, because that field is copied into
            ' the new row unchanged.
            DetermineNewIdNumber()
            ' NewCustNameRow gives a detached row with CustName's columns. Rows.Add attaches it
            ' with state Added, which is the state Update turns into an insert.
            Dim NewCustName As DataSet1.CustNameRow = MainForm.DataSet1.CustName.NewCustNameRow()
            NewCustName.IdNumber = NewIdNumber
            NewCustName.CustomerName = TxtCust.Text
            MainForm.DataSet1.CustName.Rows.Add(NewCustName)
            ' Sends the table's pending changes to the database, and the new row becomes an
            ' insert. If the database refuses it, Update throws and neither the confirmation nor
            ' the refresh below runs.
            MainForm.CustNameTableAdapter.Update(MainForm.DataSet1.CustName)
            ' Marks every row in all DataSet1 tables as Unchanged, so no row pending in any of
            ' them is sent by a later Update.
            MainForm.DataSet1.AcceptChanges()
            MessageBox.Show("New Customer Added", "Add Customer", MessageBoxButtons.OK)
            TxtCust.Text = ""
        End If

        ' Reached only after a successful insert, because both rejections above exit early. The
        ' refill brings back the new row as the database stored it.
        MainForm.CustNameTableAdapter.Fill(MainForm.DataSet1.CustName)
        CboChooseCustomer.Items.Clear()
        CboChooseCustomer.Text = "Select Customer Name"

        For I = 0 To MainForm.DataSet1.CustName.Count - 1
            ComboName = CStr(MainForm.DataSet1.CustName.Rows(I)("CustomerName"))
            CboChooseCustomer.Items.Add(ComboName)
        Next I

        ' Because focus was moved to LBCustomers at the start, this raises TxtCust_Enter. That
        ' handler rebuilds LBCustomers, so the next duplicate check includes the name just added.
        TxtCust.Focus()

    End Sub

    ''' <summary>
    ''' Saves a new project for the chosen customer as four rows: CustInfo totals from MainForm,
    ''' SoftCostTbl from FormSoftCost, and HardCost plus HardCostTwo from FormHardCost. Each table
    ''' goes through its own adapter Update in that order, so an exception partway leaves the
    ''' earlier tables already written. After the last save the inputs are reset and a confirmation
    ''' is shown.
    ''' </summary>
    Private Sub BtnAddProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddProject.Click
        ' With nothing entered in either box, the click only beeps and shows no message.
        If CboChooseCustomer.Text = "" And TxtProj.Text = "" Then
            Beep()
            Exit Sub
        End If

        If CboChooseCustomer.Text = "" And TxtProj.Text <> "" Then
            MessageBox.Show("You need to select a customer name to add your project to", "Select Customer Name", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            CboChooseCustomer.Focus()
            Exit Sub
        End If

        ' In VB, And binds tighter than Or, so this reads: Text is empty, Or (Text is the
        ' placeholder And TxtProj has text). The two checks above already handled empty Text, so
        ' in practice this catches the placeholder with a project typed. The placeholder with an
        ' empty project box falls through to the next check, which asks for a project name.
        If CboChooseCustomer.Text = "" Or CboChooseCustomer.Text = "Select Customer Name" And TxtProj.Text <> "" Then
            MessageBox.Show("You need to select a customer name to add your project to", "Select Name", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            CboChooseCustomer.Focus()
            Exit Sub
        End If

        ' Any text left in the combo at this point counts as a customer, whether picked from the
        ' list or typed; only the project box is still checked.
        If CboChooseCustomer.Text <> "" And TxtProj.Text = "" Then
            MessageBox.Show("You need to enter a project name.", "Enter Name", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            TxtProj.Focus()
            Exit Sub
        End If

        ' fill table CustInfo by filtering by customer name and see if the 
        ' project name is already in use.
        Dim CustName As String
        CustName = CboChooseCustomer.Text
        MainForm.CustInfoTableAdapter.FillByName(MainForm.DataSet1.CustInfo, CustName)

        Dim I As Integer
        Dim JobName As String
        Dim TextBoxText As String
        TextBoxText = TxtProj.Text
        ' A duplicate is allowed after confirmation. No returns with nothing saved, and Yes leaves
        ' the loop at the first match and goes on to save a second project under the same name. If
        ' this customer has no rows, the loop does not run.
        For I = 0 To MainForm.DataSet1.CustInfo.Count - 1
            ' CStr throws when a CustomerJob value is null, so a stored row without a job name
            ' stops the click before anything is written.
            JobName = CStr(MainForm.DataSet1.CustInfo.Rows(I)("CustomerJob"))
            If JobName = TextBoxText Then
                If MessageBox.Show("This project name is already in use, Continue anyway?", "Used Project Name", MessageBoxButtons.YesNo, _
                                    MessageBoxIcon.Question) = DialogResult.No Then
                    Exit Sub

                End If
                Exit For
            End If
        Next
        ' clear the data from the dataset
        MainForm.DataSet1.Clear()

        ' add a new row to custinfo table
        Dim NewCustInfo As DataSet1.CustInfoRow = MainForm.DataSet1.CustInfo.NewCustInfoRow()
        ' DataSet1.Clear above removes rows outright rather than marking them Deleted. Each Update
        ' below therefore inserts only the one new row and deletes nothing in the database. The
        ' customer is linked by the combo's text, not by an id, and the same text goes into all
        ' four new rows.
        NewCustInfo.CustomerName = CboChooseCustomer.Text
        NewCustInfo.CustomerJob = TxtProj.Text
        ' Stores today's date as text in the short date format of the current culture, so the
        ' stored form depends on the machine's regional settings.
        NewCustInfo.RecordDate = Date.Today.ToShortDateString
        ' Every money field follows this pattern: text that IsNumeric rejects, including an empty
        ' box, is stored as 0, and any other text is converted by CDec. Example: "1250.75" is
        ' saved as 1250.75, while "" or "n/a" is saved as 0, so a blank box and a real zero cannot
        ' be told apart afterwards.
        If IsNumeric(MainForm.TxtPurchasePrice.Text) = False Then
            NewCustInfo.PurchasePrice = 0
        Else
            ' CDec reads the text by the current culture, the same culture IsNumeric used when it
            ' accepted the text.
            NewCustInfo.PurchasePrice = CDec(MainForm.TxtPurchasePrice.Text)
        End If
        If IsNumeric(MainForm.TxtFinalSalePrice.Text) = False Then
            NewCustInfo.SalesPrice = 0
        Else
            NewCustInfo.SalesPrice = CDec(MainForm.TxtFinalSalePrice.Text)
        End If
        If IsNumeric(MainForm.TxtTotalSoftCost.Text) = False Then
            NewCustInfo.TotalSoftCost = 0
        Else
            NewCustInfo.TotalSoftCost = CDec(MainForm.TxtTotalSoftCost.Text)
        End If
        If IsNumeric(MainForm.TxtTotalHardCost.Text) = False Then
            NewCustInfo.TotalHardCost = 0
        Else
            NewCustInfo.TotalHardCost = CDec(MainForm.TxtTotalHardCost.Text)
        End If
        ' TotalCost and NetProfit are stored exactly as MainForm's boxes show them. Nothing here
        ' adds or subtracts the fields above, so they agree with the parts only if MainForm worked
        ' them out before the click.
        If IsNumeric(MainForm.TxtTotalCost.Text) = False Then
            NewCustInfo.TotalCost = 0
        Else
            NewCustInfo.TotalCost = CDec(MainForm.TxtTotalCost.Text)
        End If
        If IsNumeric(MainForm.TxtNetProfit.Text) = False Then
            NewCustInfo.NetProfit = 0
        Else
            NewCustInfo.NetProfit = CDec(MainForm.TxtNetProfit.Text)
        End If
        ' The row is attached only after every field is set, so Update sends the finished values.
        MainForm.DataSet1.CustInfo.Rows.Add(NewCustInfo)
        ' The table was emptied before the row was built, so this Update has exactly one Added row
        ' to insert.
        MainForm.CustInfoTableAdapter.Update(MainForm.DataSet1.CustInfo)
        ' Marks the inserted row Unchanged, so a later Update on CustInfo does not send it again.
        ' The row stays in memory until CustInfo is cleared after the last save.
        MainForm.DataSet1.CustInfo.AcceptChanges()

        ' save soft cost info to new project
        Dim NewSoftCostTbl As DataSet1.SoftCostTblRow = MainForm.DataSet1.SoftCostTbl.NewSoftCostTblRow()
        ' SoftCostTbl, HardCost and HardCostTwo rows get no id in this code. They are tied to the
        ' CustInfo row only by the same CustomerName and CustomerJob text, so a duplicate project
        ' name confirmed above leaves two sets of rows sharing one pair.
        NewSoftCostTbl.CustomerName = CboChooseCustomer.Text
        NewSoftCostTbl.CustomerJob = TxtProj.Text
        ' Values are read from the FormSoftCost default instance, so they are whatever that form's
        ' boxes hold at this moment. A box without numeric text saves as 0.
        If IsNumeric(FormSoftCost.TxtLegal.Text) = False Then
            NewSoftCostTbl.LegalPurchase = 0
        Else
            NewSoftCostTbl.LegalPurchase = CDec(FormSoftCost.TxtLegal.Text)
        End If
        If IsNumeric(FormSoftCost.TxtTitleIns.Text) = False Then
            NewSoftCostTbl.TitleIns = 0
        Else
            NewSoftCostTbl.TitleIns = CDec(FormSoftCost.TxtTitleIns.Text)
        End If
        If IsNumeric(FormSoftCost.TxtBuildRisk.Text) = False Then
            NewSoftCostTbl.BuildersIns = 0
        Else
            NewSoftCostTbl.BuildersIns = CDec(FormSoftCost.TxtBuildRisk.Text)
        End If
        If IsNumeric(FormSoftCost.TxtTitleXfr.Text) = False Then
            NewSoftCostTbl.TransferTaxBuy = 0
        Else
            NewSoftCostTbl.TransferTaxBuy = CDec(FormSoftCost.TxtTitleXfr.Text)
        End If
        If IsNumeric(FormSoftCost.TxtRecording.Text) = False Then
            NewSoftCostTbl.RecordingFee = 0
        Else
            NewSoftCostTbl.RecordingFee = CDec(FormSoftCost.TxtRecording.Text)
        End If
        If IsNumeric(FormSoftCost.TxtArch.Text) = False Then
            NewSoftCostTbl.ArchFee = 0
        Else
            NewSoftCostTbl.ArchFee = CDec(FormSoftCost.TxtArch.Text)
        End If
        If IsNumeric(FormSoftCost.TxtBuildPermit.Text) = False Then
            NewSoftCostTbl.BuildingPermits = 0
        Else
            NewSoftCostTbl.BuildingPermits = CDec(FormSoftCost.TxtBuildPermit.Text)
        End If
        If IsNumeric(FormSoftCost.TxtEngineering.Text) = False Then
            NewSoftCostTbl.EngineeringFees = 0
        Else
            NewSoftCostTbl.EngineeringFees = CDec(FormSoftCost.TxtEngineering.Text)
        End If
        If IsNumeric(FormSoftCost.TxtSurveying.Text) = False Then
            NewSoftCostTbl.SurveyingFees = 0
        Else
            NewSoftCostTbl.SurveyingFees = CDec(FormSoftCost.TxtSurveying.Text)
        End If
        If IsNumeric(FormSoftCost.TxtHomeInsp.Text) = False Then
            NewSoftCostTbl.HomeInspection = 0
        Else
            NewSoftCostTbl.HomeInspection = CDec(FormSoftCost.TxtHomeInsp.Text)
        End If
        If IsNumeric(FormSoftCost.TxtLoanOrigin.Text) = False Then
            NewSoftCostTbl.LoanOrigin = 0
        Else
            NewSoftCostTbl.LoanOrigin = CDec(FormSoftCost.TxtLoanOrigin.Text)
        End If
        If IsNumeric(FormSoftCost.TxtBankLegal.Text) = False Then
            NewSoftCostTbl.BankLegalFee = 0
        Else
            NewSoftCostTbl.BankLegalFee = CDec(FormSoftCost.TxtBankLegal.Text)
        End If
        If IsNumeric(FormSoftCost.TxtMrtgTax.Text) = False Then
            NewSoftCostTbl.MortgageTax = 0
        Else
            NewSoftCostTbl.MortgageTax = CDec(FormSoftCost.TxtMrtgTax.Text)
        End If
        If IsNumeric(FormSoftCost.TxtProjectInterest.Text) = False Then
            NewSoftCostTbl.ProjectTotalInterest = 0
        Else
            NewSoftCostTbl.ProjectTotalInterest = CDec(FormSoftCost.TxtProjectInterest.Text)
        End If
        If IsNumeric(FormSoftCost.TxtAppraisalFee.Text) = False Then
            NewSoftCostTbl.AppraisalFee = 0
        Else
            NewSoftCostTbl.AppraisalFee = CDec(FormSoftCost.TxtAppraisalFee.Text)
        End If
        If IsNumeric(FormSoftCost.TxtLiab.Text) = False Then
            NewSoftCostTbl.LiabilityIns = 0
        Else
            NewSoftCostTbl.LiabilityIns = CDec(FormSoftCost.TxtLiab.Text)
        End If
        If IsNumeric(FormSoftCost.TxtRealestate.Text) = False Then
            NewSoftCostTbl.RealtorFee = 0
        Else
            NewSoftCostTbl.RealtorFee = CDec(FormSoftCost.TxtRealestate.Text)
        End If
        If IsNumeric(FormSoftCost.TxtLegalSell.Text) = False Then
            NewSoftCostTbl.LegalFeeSell = 0
        Else
            NewSoftCostTbl.LegalFeeSell = CDec(FormSoftCost.TxtLegalSell.Text)
        End If
        If IsNumeric(FormSoftCost.TxtXferSell.Text) = False Then
            NewSoftCostTbl.TransferTaxSell = 0
        Else
            NewSoftCostTbl.TransferTaxSell = CDec(FormSoftCost.TxtXferSell.Text)
        End If
        If IsNumeric(FormSoftCost.TxtStaging.Text) = False Then
            NewSoftCostTbl.StagingCost = 0
        Else
            NewSoftCostTbl.StagingCost = CDec(FormSoftCost.TxtStaging.Text)
        End If
        If IsNumeric(FormSoftCost.TxtConseccion.Text) = False Then
            NewSoftCostTbl.Concessions = 0
        Else
            NewSoftCostTbl.Concessions = CDec(FormSoftCost.TxtConseccion.Text)
        End If
        If IsNumeric(FormSoftCost.TxtWC.Text) = False Then
            NewSoftCostTbl.WorkersComp = 0
        Else
            NewSoftCostTbl.WorkersComp = CDec(FormSoftCost.TxtWC.Text)
        End If
        If IsNumeric(FormSoftCost.TxtUtility.Text) = False Then
            NewSoftCostTbl.Utilities = 0
        Else
            NewSoftCostTbl.Utilities = CDec(FormSoftCost.TxtUtility.Text)
        End If
        If IsNumeric(FormSoftCost.TxtPropTax.Text) = False Then
            NewSoftCostTbl.PropTax = 0
        Else
            NewSoftCostTbl.PropTax = CDec(FormSoftCost.TxtPropTax.Text)
        End If
        MainForm.DataSet1.SoftCostTbl.Rows.Add(NewSoftCostTbl)
        ' Inserts the soft cost row. It is written after CustInfo, so if this call throws, the
        ' CustInfo row is already saved and has no soft cost row beside it.
        MainForm.SoftCostTblTableAdapter.Update(MainForm.DataSet1.SoftCostTbl)
        MainForm.DataSet1.SoftCostTbl.AcceptChanges()


        ' save the hardcost info for the hard cost table
        Dim NewHardCost As DataSet1.HardCostRow = MainForm.DataSet1.HardCost.NewHardCostRow()
        NewHardCost.CustomerName = CboChooseCustomer.Text
        NewHardCost.CustomerJob = TxtProj.Text
        ' The HardCost row takes FormHardCost's demolition, excavation, landscaping, foundation,
        ' framing, window, roof and siding boxes. Further boxes from the same form go to
        ' HardCostTwo below, so the two rows together hold that form's figures.
        If IsNumeric(FormHardCost.TxtDEle.Text) = False Then
            NewHardCost.dElectrical = 0
        Else
            NewHardCost.dElectrical = CDec(FormHardCost.TxtDEle.Text)
        End If
        If IsNumeric(FormHardCost.TxtDRemoveEle.Text) = False Then
            NewHardCost.dRemoveEleService = 0
        Else
            NewHardCost.dRemoveEleService = CDec(FormHardCost.TxtDRemoveEle.Text)
        End If
        If IsNumeric(FormHardCost.TxtDRemoveGas.Text) = False Then
            NewHardCost.dRemoveGas = 0
        Else
            NewHardCost.dRemoveGas = CDec(FormHardCost.TxtDRemoveGas.Text)
        End If
        If IsNumeric(FormHardCost.TxtDPlumbLines.Text) = False Then
            NewHardCost.dPlumbing = 0
        Else
            NewHardCost.dPlumbing = CDec(FormHardCost.TxtDPlumbLines.Text)
        End If
        If IsNumeric(FormHardCost.TxtDCabs.Text) = False Then
            NewHardCost.dCab = 0
        Else
            NewHardCost.dCab = CDec(FormHardCost.TxtDCabs.Text)
        End If
        If IsNumeric(FormHardCost.TxtDFlooring.Text) = False Then
            NewHardCost.dFlooring = 0
        Else
            NewHardCost.dFlooring = CDec(FormHardCost.TxtDFlooring.Text)
        End If
        If IsNumeric(FormHardCost.TxtDMiscLabor.Text) = False Then
            NewHardCost.dMiscLabor = 0
        Else
            NewHardCost.dMiscLabor = CDec(FormHardCost.TxtDMiscLabor.Text)
        End If
        If IsNumeric(FormHardCost.TxtDCeramic.Text) = False Then
            NewHardCost.dCeramic = 0
        Else
            NewHardCost.dCeramic = CDec(FormHardCost.TxtDCeramic.Text)
        End If
        If IsNumeric(FormHardCost.TxtDSheetrock.Text) = False Then
            NewHardCost.dSheetrock = 0
        Else
            NewHardCost.dSheetrock = CDec(FormHardCost.TxtDSheetrock.Text)
        End If
        If IsNumeric(FormHardCost.TxtDFraming.Text) = False Then
            NewHardCost.dFraming = 0
        Else
            NewHardCost.dFraming = CDec(FormHardCost.TxtDFraming.Text)
        End If
        If IsNumeric(FormHardCost.TxtDFoundation.Text) = False Then
            NewHardCost.dFoundation = 0
        Else
            NewHardCost.dFoundation = CDec(FormHardCost.TxtDFoundation.Text)
        End If
        If IsNumeric(FormHardCost.TxtDLandscape.Text) = False Then
            NewHardCost.dLandscaping = 0
        Else
            NewHardCost.dLandscaping = CDec(FormHardCost.TxtDLandscape.Text)
        End If
        If IsNumeric(FormHardCost.TxtDAuxilaryBuild.Text) = False Then
            NewHardCost.dAuxBuilding = 0
        Else
            NewHardCost.dAuxBuilding = CDec(FormHardCost.TxtDAuxilaryBuild.Text)
        End If
        If IsNumeric(FormHardCost.TxtDDumster.Text) = False Then
            NewHardCost.dDumpster = 0
        Else
            NewHardCost.dDumpster = CDec(FormHardCost.TxtDDumster.Text)
        End If
        ' The dTF fields take each check box's Checked value directly as a Boolean, with no
        ' parsing; an unchecked box saves False.
        NewHardCost.dTFCallFirst = FormHardCost.CBCallDig.Checked
        NewHardCost.dTFRoadOpen = FormHardCost.CBDRoadOpen.Checked
        NewHardCost.dTFPhoneDisconnect = FormHardCost.CBDPhone.Checked
        NewHardCost.dTFEleDisconnect = FormHardCost.CBDEledisconnect.Checked
        NewHardCost.dTFWaterTurnOff = FormHardCost.CBDWater.Checked
        NewHardCost.dTFLocateSeptic = FormHardCost.CBDSeptic.Checked
        NewHardCost.dTFBuildingPermit = FormHardCost.CBDBuilding.Checked
        NewHardCost.dTFLocatePropLine = FormHardCost.CBDPropLine.Checked
        NewHardCost.dTFLocateWetLands = FormHardCost.CBDWetlands.Checked
        ' The demolition total is saved as TxtTotalDemo reads. It is not recomputed from the d
        ' fields above.
        If IsNumeric(FormHardCost.TxtTotalDemo.Text) = False Then
            NewHardCost.dTotalDemoCost = 0
        Else
            NewHardCost.dTotalDemoCost = CDec(FormHardCost.TxtTotalDemo.Text)
        End If
        If IsNumeric(FormHardCost.TxtEtree.Text) = False Then
            NewHardCost.eTreeRemoval = 0
        Else
            NewHardCost.eTreeRemoval = CDec(FormHardCost.TxtEtree.Text)
        End If
        If IsNumeric(FormHardCost.TxtEExcavation.Text) = False Then
            NewHardCost.eExcavation = 0
        Else
            NewHardCost.eExcavation = CDec(FormHardCost.TxtEExcavation.Text)
        End If
        If IsNumeric(FormHardCost.TxtESlabFill.Text) = False Then
            NewHardCost.eSlabFill = 0
        Else
            NewHardCost.eSlabFill = CDec(FormHardCost.TxtESlabFill.Text)
        End If
        If IsNumeric(FormHardCost.TxtEBackFill.Text) = False Then
            NewHardCost.eBackFill = 0
        Else
            NewHardCost.eBackFill = CDec(FormHardCost.TxtEBackFill.Text)
        End If
        If IsNumeric(FormHardCost.TxtEFootingDrain.Text) = False Then
            NewHardCost.eFootingDrain = 0
        Else
            NewHardCost.eFootingDrain = CDec(FormHardCost.TxtEFootingDrain.Text)
        End If
        If IsNumeric(FormHardCost.TxtEWaterProof.Text) = False Then
            NewHardCost.eWaterProof = 0
        Else
            NewHardCost.eWaterProof = CDec(FormHardCost.TxtEWaterProof.Text)
        End If
        If IsNumeric(FormHardCost.TxtESonotubes.Text) = False Then
            NewHardCost.eSonoTubes = 0
        Else
            NewHardCost.eSonoTubes = CDec(FormHardCost.TxtESonotubes.Text)
        End If
        If IsNumeric(FormHardCost.TxtERemoveOilTank.Text) = False Then
            NewHardCost.eRemoveOilTank = 0
        Else
            NewHardCost.eRemoveOilTank = CDec(FormHardCost.TxtERemoveOilTank.Text)
        End If
        If IsNumeric(FormHardCost.TxtEEleTrench.Text) = False Then
            NewHardCost.eEleServiceTrench = 0
        Else
            NewHardCost.eEleServiceTrench = CDec(FormHardCost.TxtEEleTrench.Text)
        End If
        If IsNumeric(FormHardCost.TxtEWaterTrench.Text) = False Then
            NewHardCost.eWaterServiceTrench = 0
        Else
            NewHardCost.eWaterServiceTrench = CDec(FormHardCost.TxtEWaterTrench.Text)
        End If
        If IsNumeric(FormHardCost.TxtEGasTrench.Text) = False Then
            NewHardCost.eGasServiceTrench = 0
        Else
            NewHardCost.eGasServiceTrench = CDec(FormHardCost.TxtEGasTrench.Text)
        End If
        If IsNumeric(FormHardCost.TxtEExpandSeptic.Text) = False Then
            NewHardCost.eExpandSeptic = 0
        Else
            NewHardCost.eExpandSeptic = CDec(FormHardCost.TxtEExpandSeptic.Text)
        End If
        If IsNumeric(FormHardCost.TxtEDriveReplace.Text) = False Then
            NewHardCost.eDriveReplace = 0
        Else
            NewHardCost.eDriveReplace = CDec(FormHardCost.TxtEDriveReplace.Text)
        End If
        If IsNumeric(FormHardCost.TxtEReplaceWaterMain.Text) = False Then
            NewHardCost.eWaterMainReplace = 0
        Else
            NewHardCost.eWaterMainReplace = CDec(FormHardCost.TxtEReplaceWaterMain.Text)
        End If
        If IsNumeric(FormHardCost.TxtEReplaceSeptic.Text) = False Then
            NewHardCost.eSepticReplace = 0
        Else
            NewHardCost.eSepticReplace = CDec(FormHardCost.TxtEReplaceSeptic.Text)
        End If
        If IsNumeric(FormHardCost.TxtLandscapeRepairs.Text) = False Then
            NewHardCost.lRepairs = 0
        Else
            NewHardCost.lRepairs = CDec(FormHardCost.TxtLandscapeRepairs.Text)
        End If
        If IsNumeric(FormHardCost.TxtLPlantings.Text) = False Then
            NewHardCost.lPlantings = 0
        Else
            NewHardCost.lPlantings = CDec(FormHardCost.TxtLPlantings.Text)
        End If
        If IsNumeric(FormHardCost.TxtLPavers.Text) = False Then
            NewHardCost.lPavers = 0
        Else
            NewHardCost.lPavers = CDec(FormHardCost.TxtLPavers.Text)
        End If
        If IsNumeric(FormHardCost.TxtLWalls.Text) = False Then
            NewHardCost.lRetWalls = 0
        Else
            NewHardCost.lRetWalls = CDec(FormHardCost.TxtLWalls.Text)
        End If
        If IsNumeric(FormHardCost.TxtLFeatures.Text) = False Then
            NewHardCost.lFeatures = 0
        Else
            NewHardCost.lFeatures = CDec(FormHardCost.TxtLFeatures.Text)
        End If
        If IsNumeric(FormHardCost.TxtTotalExcavation.Text) = False Then
            NewHardCost.lTotalExcLandCost = 0
        Else
            NewHardCost.lTotalExcLandCost = CDec(FormHardCost.TxtTotalExcavation.Text)
        End If
        If IsNumeric(FormHardCost.TxtFexistFooting.Text) = False Then
            NewHardCost.frExistFooting = 0
        Else
            NewHardCost.frExistFooting = CDec(FormHardCost.TxtFexistFooting.Text)
        End If
        If IsNumeric(FormHardCost.TxtFExistWalls.Text) = False Then
            NewHardCost.frExistingWalls = 0
        Else
            NewHardCost.frExistingWalls = CDec(FormHardCost.TxtFExistWalls.Text)
        End If
        If IsNumeric(FormHardCost.TxtFexistSlab.Text) = False Then
            NewHardCost.frExistingSlab = 0
        Else
            NewHardCost.frExistingSlab = CDec(FormHardCost.TxtFexistSlab.Text)
        End If
        If IsNumeric(FormHardCost.TxtFCapExistSlab.Text) = False Then
            NewHardCost.frCapExistSlab = 0
        Else
            NewHardCost.frCapExistSlab = CDec(FormHardCost.TxtFCapExistSlab.Text)
        End If
        If IsNumeric(FormHardCost.TxtFWaterProof.Text) = False Then
            NewHardCost.frWaterProofExisting = 0
        Else
            NewHardCost.frWaterProofExisting = CDec(FormHardCost.TxtFWaterProof.Text)
        End If
        If IsNumeric(FormHardCost.TxtFSumpPump.Text) = False Then
            NewHardCost.frSumpPump = 0
        Else
            NewHardCost.frSumpPump = CDec(FormHardCost.TxtFSumpPump.Text)
        End If
        If IsNumeric(FormHardCost.TxtFCutOpening.Text) = False Then
            NewHardCost.frCutNewOpenings = 0
        Else
            NewHardCost.frCutNewOpenings = CDec(FormHardCost.TxtFCutOpening.Text)
        End If
        If IsNumeric(FormHardCost.TxtFExistStoopRepair.Text) = False Then
            NewHardCost.frExistStoop = 0
        Else
            NewHardCost.frExistStoop = CDec(FormHardCost.TxtFExistStoopRepair.Text)
        End If
        If IsNumeric(FormHardCost.TxtFramingLabor.Text) = False Then
            NewHardCost.framFramingLabor = 0
        Else
            NewHardCost.framFramingLabor = CDec(FormHardCost.TxtFramingLabor.Text)
        End If
        If IsNumeric(FormHardCost.TxtFramingLumber.Text) = False Then
            NewHardCost.framLumber = 0
        Else
            NewHardCost.framLumber = CDec(FormHardCost.TxtFramingLumber.Text)
        End If
        If IsNumeric(FormHardCost.TxtTrusses.Text) = False Then
            NewHardCost.framTrusses = 0
        Else
            NewHardCost.framTrusses = CDec(FormHardCost.TxtTrusses.Text)
        End If
        If IsNumeric(FormHardCost.TxtSteelBeam.Text) = False Then
            NewHardCost.framSteelBeam = 0
        Else
            NewHardCost.framSteelBeam = CDec(FormHardCost.TxtSteelBeam.Text)
        End If
        If IsNumeric(FormHardCost.TxtMiscLumber.Text) = False Then
            NewHardCost.framMiscLumber = 0
        Else
            NewHardCost.framMiscLumber = CDec(FormHardCost.TxtMiscLumber.Text)
        End If
        If IsNumeric(FormHardCost.TxtDeckLabor.Text) = False Then
            NewHardCost.framDeckLabor = 0
        Else
            NewHardCost.framDeckLabor = CDec(FormHardCost.TxtDeckLabor.Text)
        End If
        If IsNumeric(FormHardCost.TxtDeckLumber.Text) = False Then
            NewHardCost.framDeckMaterial = 0
        Else
            NewHardCost.framDeckMaterial = CDec(FormHardCost.TxtDeckLumber.Text)
        End If
        If IsNumeric(FormHardCost.TxtReplaceIntStairs.Text) = False Then
            NewHardCost.framInteriorStairs = 0
        Else
            NewHardCost.framInteriorStairs = CDec(FormHardCost.TxtReplaceIntStairs.Text)
        End If
        If IsNumeric(FormHardCost.TxtNewFooting.Text) = False Then
            NewHardCost.nfFootings = 0
        Else
            NewHardCost.nfFootings = CDec(FormHardCost.TxtNewFooting.Text)
        End If
        If IsNumeric(FormHardCost.TxtNewWalls.Text) = False Then
            NewHardCost.nfWalls = 0
        Else
            NewHardCost.nfWalls = CDec(FormHardCost.TxtNewWalls.Text)
        End If
        If IsNumeric(FormHardCost.TxtNewSlab.Text) = False Then
            NewHardCost.nfSlab = 0
        Else
            NewHardCost.nfSlab = CDec(FormHardCost.TxtNewSlab.Text)
        End If
        If IsNumeric(FormHardCost.TxtNewStoop.Text) = False Then
            NewHardCost.nfStoop = 0
        Else
            NewHardCost.nfStoop = CDec(FormHardCost.TxtNewStoop.Text)
        End If
        If IsNumeric(FormHardCost.TxtNewSonotube.Text) = False Then
            NewHardCost.nfSonoTubes = 0
        Else
            NewHardCost.nfSonoTubes = CDec(FormHardCost.TxtNewSonotube.Text)
        End If
        If IsNumeric(FormHardCost.TxtNewTooth.Text) = False Then
            NewHardCost.nfToothIn = 0
        Else
            NewHardCost.nfToothIn = CDec(FormHardCost.TxtNewTooth.Text)
        End If
        If IsNumeric(FormHardCost.TxtReplacementWindows.Text) = False Then
            NewHardCost.windReplaceWindows = 0
        Else
            NewHardCost.windReplaceWindows = CDec(FormHardCost.TxtReplacementWindows.Text)
        End If
        If IsNumeric(FormHardCost.TxtNewWindows.Text) = False Then
            NewHardCost.windNewWindows = 0
        Else
            NewHardCost.windNewWindows = CDec(FormHardCost.TxtNewWindows.Text)
        End If
        If IsNumeric(FormHardCost.TxtExtDoors.Text) = False Then
            NewHardCost.windExteriorDoors = 0
        Else
            NewHardCost.windExteriorDoors = CDec(FormHardCost.TxtExtDoors.Text)
        End If
        If IsNumeric(FormHardCost.TxtGarageDoors.Text) = False Then
            NewHardCost.windGarageDoors = 0
        Else
            NewHardCost.windGarageDoors = CDec(FormHardCost.TxtGarageDoors.Text)
        End If
        ' Like the other Total fields, this is copied from its own box rather than summed, so a
        ' total that is out of date on FormHardCost is saved as it stands.
        If IsNumeric(FormHardCost.TxtTotalFoundation.Text) = False Then
            NewHardCost.TotalFoundationFraming = 0
        Else
            NewHardCost.TotalFoundationFraming = CDec(FormHardCost.TxtTotalFoundation.Text)
        End If

        If IsNumeric(FormHardCost.TxtRoofMaterial.Text) = False Then
            NewHardCost.roofRoofMaterial = 0
        Else
            NewHardCost.roofRoofMaterial = CDec(FormHardCost.TxtRoofMaterial.Text)
        End If
        If IsNumeric(FormHardCost.TxtRoofLabor.Text) = False Then
            NewHardCost.roofRoofLabor = 0
        Else
            NewHardCost.roofRoofLabor = CDec(FormHardCost.TxtRoofLabor.Text)
        End If
        If IsNumeric(FormHardCost.TxtRemoveOldRoof.Text) = False Then
            NewHardCost.roofRemoveOldRoofing = 0
        Else
            NewHardCost.roofRemoveOldRoofing = CDec(FormHardCost.TxtRemoveOldRoof.Text)
        End If
        If IsNumeric(FormHardCost.TxtRoofDeckRepairs.Text) = False Then
            NewHardCost.roofRoofDeckRepairs = 0
        Else
            NewHardCost.roofRoofDeckRepairs = CDec(FormHardCost.TxtRoofDeckRepairs.Text)
        End If
        If IsNumeric(FormHardCost.TxtRemoveOldGutter.Text) = False Then
            NewHardCost.GutterRemove = 0
        Else
            NewHardCost.GutterRemove = CDec(FormHardCost.TxtRemoveOldGutter.Text)
        End If
        If IsNumeric(FormHardCost.TxtNewGutter.Text) = False Then
            NewHardCost.GutterNew = 0
        Else
            NewHardCost.GutterNew = CDec(FormHardCost.TxtNewGutter.Text)
        End If
        If IsNumeric(FormHardCost.TxtSidingMaterial.Text) = False Then
            NewHardCost.sideSidingMaterial = 0
        Else
            NewHardCost.sideSidingMaterial = CDec(FormHardCost.TxtSidingMaterial.Text)
        End If
        If IsNumeric(FormHardCost.TxtSidingLabor.Text) = False Then
            NewHardCost.sideSidingLabor = 0
        Else
            NewHardCost.sideSidingLabor = CDec(FormHardCost.TxtSidingLabor.Text)
        End If
        If IsNumeric(FormHardCost.TxtRemoveOldSiding.Text) = False Then
            NewHardCost.sideRemoveOld = 0
        Else
            NewHardCost.sideRemoveOld = CDec(FormHardCost.TxtRemoveOldSiding.Text)
        End If
        If IsNumeric(FormHardCost.TxtReplaceExistShutters.Text) = False Then
            NewHardCost.sideRepairsToWalls = 0
        Else
            NewHardCost.sideRepairsToWalls = CDec(FormHardCost.TxtReplaceExistShutters.Text)
        End If
        If IsNumeric(FormHardCost.TxtUnderInsulation.Text) = False Then
            NewHardCost.sideUnderInsulation = 0
        Else
            NewHardCost.sideUnderInsulation = CDec(FormHardCost.TxtUnderInsulation.Text)
        End If
        ' Last field of the HardCost row. All fields must be set before Rows.Add below, because
        ' Update sends the row's values as they are at that moment.
        If IsNumeric(FormHardCost.TxtTotalRoof.Text) = False Then
            NewHardCost.TotalRoofSiding = 0
        Else
            NewHardCost.TotalRoofSiding = CDec(FormHardCost.TxtTotalRoof.Text)
        End If


        ' HardCost is saved before HardCostTwo is built. If building or saving HardCostTwo throws,
        ' this row and the earlier ones stay in the database.
        MainForm.DataSet1.HardCost.Rows.Add(NewHardCost)
        MainForm.HardCostTableAdapter.Update(MainForm.DataSet1.HardCost)
        MainForm.DataSet1.HardCost.AcceptChanges()

        'save hard cost  2  info************************************************
        Dim NewHardCostTwo As DataSet1.HardCostTwoRow = MainForm.DataSet1.HardCostTwo.NewHardCostTwoRow()
        ' The second hard cost row uses the same CustomerName and CustomerJob pair as the three
        ' rows already saved, and that pair is the only thing joining them.
        NewHardCostTwo.CustomerName = CboChooseCustomer.Text
        NewHardCostTwo.CustomerJob = TxtProj.Text

        If IsNumeric(FormHardCost.TxtWaterMeter.Text) = False Then
            NewHardCostTwo.pWaterMeterReplace = 0
        Else
            NewHardCostTwo.pWaterMeterReplace = CDec(FormHardCost.TxtWaterMeter.Text)
        End If
        If IsNumeric(FormHardCost.TxtFixtures.Text) = False Then
            NewHardCostTwo.pFixtures = 0
        Else
            NewHardCostTwo.pFixtures = CDec(FormHardCost.TxtFixtures.Text)
        End If
        If IsNumeric(FormHardCost.TxtWellPump.Text) = False Then
            NewHardCostTwo.pWellPump = 0
        Else
            NewHardCostTwo.pWellPump = CDec(FormHardCost.TxtWellPump.Text)
        End If
        If IsNumeric(FormHardCost.TxtWellTank.Text) = False Then
            NewHardCostTwo.pWellTank = 0
        Else
            NewHardCostTwo.pWellTank = CDec(FormHardCost.TxtWellTank.Text)
        End If
        If IsNumeric(FormHardCost.TxtReplaceDamagedPipes.Text) = False Then
            NewHardCostTwo.pReplaceFrozenPipes = 0
        Else
            NewHardCostTwo.pReplaceFrozenPipes = CDec(FormHardCost.TxtReplaceDamagedPipes.Text)
        End If
        If IsNumeric(FormHardCost.TxtReplaceDamagedWaste.Text) = False Then
            NewHardCostTwo.pReplaceDamagedWaste = 0
        Else
            NewHardCostTwo.pReplaceDamagedWaste = CDec(FormHardCost.TxtReplaceDamagedWaste.Text)
        End If
        If IsNumeric(FormHardCost.TxtReplaceGas.Text) = False Then
            NewHardCostTwo.pReplaceGas = 0
        Else
            NewHardCostTwo.pReplaceGas = CDec(FormHardCost.TxtReplaceGas.Text)
        End If
        If IsNumeric(FormHardCost.TxtACrough.Text) = False Then
            NewHardCostTwo.acRoughDuct = 0
        Else
            NewHardCostTwo.acRoughDuct = CDec(FormHardCost.TxtACrough.Text)
        End If
        If IsNumeric(FormHardCost.TxtACcomplete.Text) = False Then
            NewHardCostTwo.acCompleteAC = 0
        Else
            NewHardCostTwo.acCompleteAC = CDec(FormHardCost.TxtACcomplete.Text)
        End If
        If IsNumeric(FormHardCost.TxtACChase.Text) = False Then
            NewHardCostTwo.acChaseWork = 0
        Else
            NewHardCostTwo.acChaseWork = CDec(FormHardCost.TxtACChase.Text)
        End If
        If IsNumeric(FormHardCost.TxtFurnaceReplace.Text) = False Then
            NewHardCostTwo.heatFurnaceReplace = 0
        Else
            NewHardCostTwo.heatFurnaceReplace = CDec(FormHardCost.TxtFurnaceReplace.Text)
        End If
        If IsNumeric(FormHardCost.TxtFurnaceRepair.Text) = False Then
            NewHardCostTwo.heatFurnaceRepair = 0
        Else
            NewHardCostTwo.heatFurnaceRepair = CDec(FormHardCost.TxtFurnaceRepair.Text)
        End If
        If IsNumeric(FormHardCost.TxtBaseBoardReplace.Text) = False Then
            NewHardCostTwo.heatBaseBoardReplace = 0
        Else
            NewHardCostTwo.heatBaseBoardReplace = CDec(FormHardCost.TxtBaseBoardReplace.Text)
        End If
        If IsNumeric(FormHardCost.TxtNewHeatLines.Text) = False Then
            NewHardCostTwo.heatNewPexLines = 0
        Else
            NewHardCostTwo.heatNewPexLines = CDec(FormHardCost.TxtNewHeatLines.Text)
        End If
        If IsNumeric(FormHardCost.TxtChimneyLiner.Text) = False Then
            NewHardCostTwo.heatChimneyLiner = 0
        Else
            NewHardCostTwo.heatChimneyLiner = CDec(FormHardCost.TxtChimneyLiner.Text)
        End If
        If IsNumeric(FormHardCost.TxtChimneyReplace.Text) = False Then
            NewHardCostTwo.heatChimneyReplace = 0
        Else
            NewHardCostTwo.heatChimneyReplace = CDec(FormHardCost.TxtChimneyReplace.Text)
        End If
        If IsNumeric(FormHardCost.TxtEleServiceReplace.Text) = False Then
            NewHardCostTwo.eleReplaceEleService = 0
        Else
            NewHardCostTwo.eleReplaceEleService = CDec(FormHardCost.TxtEleServiceReplace.Text)
        End If
        If IsNumeric(FormHardCost.TxtElePanelReplace.Text) = False Then
            NewHardCostTwo.eleReplaceElePnl = 0
        Else
            NewHardCostTwo.eleReplaceElePnl = CDec(FormHardCost.TxtElePanelReplace.Text)
        End If
        If IsNumeric(FormHardCost.TxtRemoveReplaceWiring.Text) = False Then
            NewHardCostTwo.eleNewWiring = 0
        Else
            NewHardCostTwo.eleNewWiring = CDec(FormHardCost.TxtRemoveReplaceWiring.Text)
        End If
        If IsNumeric(FormHardCost.TxtEleFloorHeat.Text) = False Then
            NewHardCostTwo.eleEleFloorHeat = 0
        Else
            NewHardCostTwo.eleEleFloorHeat = CDec(FormHardCost.TxtEleFloorHeat.Text)
        End If
        ' HardCostTwo holds several section totals (mechanicals, insulation and sheetrock, trim
        ' and cabinets, floors, appliances and service). Each is copied from its own FormHardCost
        ' box, in the same way as the totals in HardCost.
        If IsNumeric(FormHardCost.TxtTotalMechanicals.Text) = False Then
            NewHardCostTwo.TotalMechanicals = 0
        Else
            NewHardCostTwo.TotalMechanicals = CDec(FormHardCost.TxtTotalMechanicals.Text)
        End If

        If IsNumeric(FormHardCost.TxtInsulationLabor.Text) = False Then
            NewHardCostTwo.iInsulationLabor = 0
        Else
            NewHardCostTwo.iInsulationLabor = CDec(FormHardCost.TxtInsulationLabor.Text)
        End If
        If IsNumeric(FormHardCost.TxtInsulationFiberglass.Text) = False Then
            NewHardCostTwo.iInsulationMaterial = 0
        Else
            NewHardCostTwo.iInsulationMaterial = CDec(FormHardCost.TxtInsulationFiberglass.Text)
        End If
        If IsNumeric(FormHardCost.TxtInsulationFoam.Text) = False Then
            NewHardCostTwo.iFoam = 0
        Else
            NewHardCostTwo.iFoam = CDec(FormHardCost.TxtInsulationFoam.Text)
        End If
        If IsNumeric(FormHardCost.TxtFireCaulk.Text) = False Then
            NewHardCostTwo.iFireCaulk = 0
        Else
            NewHardCostTwo.iFireCaulk = CDec(FormHardCost.TxtFireCaulk.Text)
        End If
        If IsNumeric(FormHardCost.TxtSheetrockMat.Text) = False Then
            NewHardCostTwo.iSheetrockMaterial = 0
        Else
            NewHardCostTwo.iSheetrockMaterial = CDec(FormHardCost.TxtSheetrockMat.Text)
        End If
        If IsNumeric(FormHardCost.TxtSheetrockLab.Text) = False Then
            NewHardCostTwo.iSheetrockLabor = 0
        Else
            NewHardCostTwo.iSheetrockLabor = CDec(FormHardCost.TxtSheetrockLab.Text)
        End If
        If IsNumeric(FormHardCost.TxtTapeNspackel.Text) = False Then
            NewHardCostTwo.TapeNspackle = 0
        Else
            NewHardCostTwo.TapeNspackle = CDec(FormHardCost.TxtTapeNspackel.Text)
        End If
        If IsNumeric(FormHardCost.TxtTotalInsulation.Text) = False Then
            NewHardCostTwo.TotalInsulationSheetrock = 0
        Else
            NewHardCostTwo.TotalInsulationSheetrock = CDec(FormHardCost.TxtTotalInsulation.Text)
        End If


        If IsNumeric(FormHardCost.TxtMouldings.Text) = False Then
            NewHardCostTwo.trimTrimMaterial = 0
        Else
            NewHardCostTwo.trimTrimMaterial = CDec(FormHardCost.TxtMouldings.Text)
        End If
        If IsNumeric(FormHardCost.TxtIntDoors.Text) = False Then
            NewHardCostTwo.trimTrimDoorMaterial = 0
        Else
            NewHardCostTwo.trimTrimDoorMaterial = CDec(FormHardCost.TxtIntDoors.Text)
        End If
        If IsNumeric(FormHardCost.TxtWindowExtensions.Text) = False Then
            NewHardCostTwo.trimWindowExtersions = 0
        Else
            NewHardCostTwo.trimWindowExtersions = CDec(FormHardCost.TxtWindowExtensions.Text)
        End If
        If IsNumeric(FormHardCost.TxtTrimLabor.Text) = False Then
            NewHardCostTwo.trimTrimLabor = 0
        Else
            NewHardCostTwo.trimTrimLabor = CDec(FormHardCost.TxtTrimLabor.Text)
        End If
        If IsNumeric(FormHardCost.TxtRailings.Text) = False Then
            NewHardCostTwo.trimRailing = 0
        Else
            NewHardCostTwo.trimRailing = CDec(FormHardCost.TxtRailings.Text)
        End If


        If IsNumeric(FormHardCost.TxtPaintMat.Text) = False Then
            NewHardCostTwo.paintPaintMaterial = 0
        Else
            NewHardCostTwo.paintPaintMaterial = CDec(FormHardCost.TxtPaintMat.Text)
        End If
        If IsNumeric(FormHardCost.TxtPaintLabor.Text) = False Then
            NewHardCostTwo.paintPaintLabor = 0
        Else
            NewHardCostTwo.paintPaintLabor = CDec(FormHardCost.TxtPaintLabor.Text)
        End If
        If IsNumeric(FormHardCost.TxtCaulk.Text) = False Then
            NewHardCostTwo.paintCaulkingMaterial = 0
        Else
            NewHardCostTwo.paintCaulkingMaterial = CDec(FormHardCost.TxtCaulk.Text)
        End If
        If IsNumeric(FormHardCost.TxtExtPaintMat.Text) = False Then
            NewHardCostTwo.paintExteriorMaterial = 0
        Else
            NewHardCostTwo.paintExteriorMaterial = CDec(FormHardCost.TxtExtPaintMat.Text)
        End If
        If IsNumeric(FormHardCost.TxtExtPaintLab.Text) = False Then
            NewHardCostTwo.paintExterialLabor = 0
        Else
            NewHardCostTwo.paintExterialLabor = CDec(FormHardCost.TxtExtPaintLab.Text)
        End If

        If IsNumeric(FormHardCost.TxtKitCab.Text) = False Then
            NewHardCostTwo.cabKitCabMaterial = 0
        Else
            NewHardCostTwo.cabKitCabMaterial = CDec(FormHardCost.TxtKitCab.Text)
        End If
        If IsNumeric(FormHardCost.TxtKitTops.Text) = False Then
            NewHardCostTwo.cabKitchenTopMaterial = 0
        Else
            NewHardCostTwo.cabKitchenTopMaterial = CDec(FormHardCost.TxtKitTops.Text)
        End If
        If IsNumeric(FormHardCost.TxtBathCab.Text) = False Then
            NewHardCostTwo.cabBathCabMaterial = 0
        Else
            NewHardCostTwo.cabBathCabMaterial = CDec(FormHardCost.TxtBathCab.Text)
        End If
        If IsNumeric(FormHardCost.TxtBathTops.Text) = False Then
            NewHardCostTwo.cabBathTopMaterial = 0
        Else
            NewHardCostTwo.cabBathTopMaterial = CDec(FormHardCost.TxtBathTops.Text)
        End If
        If IsNumeric(FormHardCost.TxtMedCab.Text) = False Then
            NewHardCostTwo.cabMedCab = 0
        Else
            NewHardCostTwo.cabMedCab = CDec(FormHardCost.TxtMedCab.Text)
        End If
        If IsNumeric(FormHardCost.TxtCabinetLabor.Text) = False Then
            NewHardCostTwo.cabCabinetInstallLabor = 0
        Else
            NewHardCostTwo.cabCabinetInstallLabor = CDec(FormHardCost.TxtCabinetLabor.Text)
        End If

        If IsNumeric(FormHardCost.TxtTotalTrim.Text) = False Then
            NewHardCostTwo.TotalTrimCabCost = 0
        Else
            NewHardCostTwo.TotalTrimCabCost = CDec(FormHardCost.TxtTotalTrim.Text)
        End If
        If IsNumeric(FormHardCost.TxtCarpeting.Text) = False Then
            NewHardCostTwo.Carpeting = 0
        Else
            NewHardCostTwo.Carpeting = CDec(FormHardCost.TxtCarpeting.Text)
        End If
        If IsNumeric(FormHardCost.TxtVinylFloor.Text) = False Then
            NewHardCostTwo.VinylFlooring = 0
        Else
            NewHardCostTwo.VinylFlooring = CDec(FormHardCost.TxtVinylFloor.Text)
        End If
        If IsNumeric(FormHardCost.TxtRefinishOakFloor.Text) = False Then
            NewHardCostTwo.OakRefinish = 0
        Else
            NewHardCostTwo.OakRefinish = CDec(FormHardCost.TxtRefinishOakFloor.Text)
        End If
        If IsNumeric(FormHardCost.TxtInstallNewOak.Text) = False Then
            NewHardCostTwo.OakInstalansFinishNew = 0
        Else
            NewHardCostTwo.OakInstalansFinishNew = CDec(FormHardCost.TxtInstallNewOak.Text)
        End If
        If IsNumeric(FormHardCost.TxtCeramicMaterial.Text) = False Then
            NewHardCostTwo.CeramicTileMaterial = 0
        Else
            NewHardCostTwo.CeramicTileMaterial = CDec(FormHardCost.TxtCeramicMaterial.Text)
        End If
        If IsNumeric(FormHardCost.TxtCeramicLab.Text) = False Then
            NewHardCostTwo.CeramicTileLabor = 0
        Else
            NewHardCostTwo.CeramicTileLabor = CDec(FormHardCost.TxtCeramicLab.Text)
        End If
        If IsNumeric(FormHardCost.TxtTotalFloorFinish.Text) = False Then
            NewHardCostTwo.TotalCarpetOak = 0
        Else
            NewHardCostTwo.TotalCarpetOak = CDec(FormHardCost.TxtTotalFloorFinish.Text)
        End If
        If IsNumeric(FormHardCost.TxtAppRange.Text) = False Then
            NewHardCostTwo.appRange = 0
        Else
            NewHardCostTwo.appRange = CDec(FormHardCost.TxtAppRange.Text)
        End If
        If IsNumeric(FormHardCost.TxtAppHood.Text) = False Then
            NewHardCostTwo.appHood = 0
        Else
            NewHardCostTwo.appHood = CDec(FormHardCost.TxtAppHood.Text)
        End If
        If IsNumeric(FormHardCost.TxtAppDishWash.Text) = False Then
            NewHardCostTwo.appDishWasher = 0
        Else
            NewHardCostTwo.appDishWasher = CDec(FormHardCost.TxtAppDishWash.Text)
        End If
        If IsNumeric(FormHardCost.TxtAppRefridg.Text) = False Then
            NewHardCostTwo.appRefridgerator = 0
        Else
            NewHardCostTwo.appRefridgerator = CDec(FormHardCost.TxtAppRefridg.Text)
        End If
        If IsNumeric(FormHardCost.TxtAppWasher.Text) = False Then
            NewHardCostTwo.appWasher = 0
        Else
            NewHardCostTwo.appWasher = CDec(FormHardCost.TxtAppWasher.Text)
        End If
        If IsNumeric(FormHardCost.TxtAppDrier.Text) = False Then
            NewHardCostTwo.appDrier = 0
        Else
            NewHardCostTwo.appDrier = CDec(FormHardCost.TxtAppDrier.Text)
        End If
        If IsNumeric(FormHardCost.TxtClosetSystem.Text) = False Then
            NewHardCostTwo.ClosetSystems = 0
        Else
            NewHardCostTwo.ClosetSystems = CDec(FormHardCost.TxtClosetSystem.Text)
        End If
        If IsNumeric(FormHardCost.TxtServiceMechFinal.Text) = False Then
            NewHardCostTwo.swMechanicFinalizeWork = 0
        Else
            NewHardCostTwo.swMechanicFinalizeWork = CDec(FormHardCost.TxtServiceMechFinal.Text)
        End If
        If IsNumeric(FormHardCost.TxtServiceMechWarranty.Text) = False Then
            NewHardCostTwo.swWaranteeWork = 0
        Else
            NewHardCostTwo.swWaranteeWork = CDec(FormHardCost.TxtServiceMechWarranty.Text)
        End If
        If IsNumeric(FormHardCost.TxtServiceWorkMaterial.Text) = False Then
            NewHardCostTwo.swServiceMaterials = 0
        Else
            NewHardCostTwo.swServiceMaterials = CDec(FormHardCost.TxtServiceWorkMaterial.Text)
        End If
        If IsNumeric(FormHardCost.TxtFinalClean.Text) = False Then
            NewHardCostTwo.FinalCleanup = 0
        Else
            NewHardCostTwo.FinalCleanup = CDec(FormHardCost.TxtFinalClean.Text)
        End If
        If IsNumeric(FormHardCost.TxtTotalService.Text) = False Then
            NewHardCostTwo.TotalApplianceService = 0
        Else
            NewHardCostTwo.TotalApplianceService = CDec(FormHardCost.TxtTotalService.Text)
        End If
        'save to table
        MainForm.DataSet1.HardCostTwo.Rows.Add(NewHardCostTwo)
        ' The last of the four inserts. Only after it succeeds are the inputs reset and the
        ' confirmation shown.
        MainForm.HardCostTwoTableAdapter.Update(MainForm.DataSet1.HardCostTwo)
        MainForm.DataSet1.HardCostTwo.AcceptChanges()
        ' Drops the CustInfo rows from memory, including the one just saved; the database keeps
        ' them.
        MainForm.DataSet1.CustInfo.Clear()

        MainForm.Clear()

        ' Resetting the project box and the placeholder readies the form for another project.
        ' FormSoftCost and FormHardCost keep their values, so a second Add without changing them
        ' saves the same figures under the new name.
        TxtProj.Text = ""
        CboChooseCustomer.Text = "Select Customer Name"
        ' When an item was selected, setting SelectedIndex to -1 raises SelectedIndexChanged. That
        ' runs FillByName again and rebuilds LBProjects.
        CboChooseCustomer.SelectedIndex = -1
        MessageBox.Show("New Project Added", "Add Project", MessageBoxButtons.OK)

    End Sub

    ''' <summary>
    ''' Makes the Enter key press BtnAddCust while the customer box is in use.
    ''' </summary>
    Private Sub TxtCust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtCust.Click
        Me.AcceptButton = BtnAddCust

    End Sub

    ''' <summary>
    ''' Each time TxtCust gains focus, CustName is refilled and LBCustomers rebuilt, so the
    ''' duplicate check in BtnAddCust_Click sees names saved since the form opened.
    ''' </summary>
    Private Sub TxtCust_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtCust.Enter
        MainForm.CustNameTableAdapter.Fill(MainForm.DataSet1.CustName)

        LBCustomers.Items.Clear()

        Dim ListName As String

        Dim I As Integer

        For I = 0 To MainForm.DataSet1.CustName.Count - 1
            ListName = CStr(MainForm.DataSet1.CustName.Rows(I)("CustomerName"))
            LBCustomers.Items.Add(ListName)
        Next I

        ' LBCustomers keeps its own strings, so the table can be emptied once the list is built.
        ' BtnAddCust_Click then adds its new row to an empty CustName table.
        MainForm.DataSet1.CustName.Clear()

        MainForm.Clear()

        ' Also set here, so tabbing into the customer box binds Enter to BtnAddCust without
        ' needing a click.
        Me.AcceptButton = BtnAddCust
    End Sub

    ''' <summary>
    ''' Makes Enter press BtnAddProject once the project box has been clicked.
    ''' </summary>
    Private Sub TxtProj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtProj.Click
        Me.AcceptButton = BtnAddProject
    End Sub

    Private Sub TxtProj_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtProj.Enter
        ' Only a customer picked from the list gives SelectedIndex > -1. With a typed name the
        ' project list is not refreshed and the Enter key is bound to BtnAddProject only by a click.
        If CboChooseCustomer.SelectedIndex > -1 Then

            ' Uses the same listing as CboChooseCustomer_SelectedIndexChanged, repeated so the
            ' project list is current when the user starts typing a project name.
            Dim CustName As String = CboChooseCustomer.Text
            MainForm.CustInfoTableAdapter.FillByName(MainForm.DataSet1.CustInfo, CustName)
            Dim JobName As String
            Dim I As Integer
            LBProjects.Items.Clear()

            For I = 0 To MainForm.DataSet1.CustInfo.Count - 1
                JobName = CStr(MainForm.DataSet1.CustInfo.Rows(I)("CustomerJob"))
                LBProjects.Items.Add(JobName)
            Next I

            ' LBProjects keeps its own copies of the job names, so CustInfo can be emptied here.
            MainForm.DataSet1.CustInfo.Clear()
            MainForm.Clear()
            Me.AcceptButton = BtnAddProject
        End If
    End Sub

    ''' <summary>
    ''' Lists the projects for whatever name Text holds when the selection changes, including the
    ''' change to -1 after a project is saved. Unlike TxtProj_Enter, it leaves the fetched rows in
    ''' CustInfo.
    ''' </summary>
    Private Sub CboChooseCustomer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboChooseCustomer.SelectedIndexChanged

        Dim CustName As String = CboChooseCustomer.Text
        MainForm.CustInfoTableAdapter.FillByName(MainForm.DataSet1.CustInfo, CustName)
        Dim JobName As String
        Dim I As Integer
        LBProjects.Items.Clear()

        For I = 0 To MainForm.DataSet1.CustInfo.Count - 1
            ' CStr throws on a null CustomerJob, so every CustInfo row returned for the chosen
            ' name needs a job name for this list to be built.
            JobName = CStr(MainForm.DataSet1.CustInfo.Rows(I)("CustomerJob"))
            LBProjects.Items.Add(JobName)
        Next I

    End Sub
End Class
