Public Class Frm1SoftCost
    Private Sub Frm1SoftCost_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Adds all 24 boxes into one total and hands it to MainForm.SoftCostTotal; nothing else reads
    ''' the sum, so call this again after any box changes. A box that is blank or not numeric counts
    ''' as 0 rather than raising an error.
    ''' </summary>
    Public Sub Calculate()
        Dim Legal As Single
        ' IsNumeric and CSng both accept currency text such as "$1,500.00" under the current
        ' culture, which is how FillByProject writes the boxes. So loaded figures add up without
        ' being reformatted.
        If IsNumeric(TxtLegal.Text) = False Then
            Legal = 0
        Else
            Legal = CSng(TxtLegal.Text)
        End If

        Dim TitleIns As Single
        If IsNumeric(TxtTitleIns.Text) = False Then
            TitleIns = 0
        Else
            TitleIns = CSng(TxtTitleIns.Text)
        End If

        Dim BuildRisk As Single
        If IsNumeric(TxtBuildRisk.Text) = False Then
            BuildRisk = 0
        Else
            BuildRisk = CSng(TxtBuildRisk.Text)
        End If

        Dim TitleXfr As Single
        If IsNumeric(TxtTitleXfr.Text) = False Then
            TitleXfr = 0
        Else
            TitleXfr = CSng(TxtTitleXfr.Text)
        End If

        Dim Record As Single
        If IsNumeric(TxtRecording.Text) = False Then
            Record = 0
        Else
            Record = CSng(TxtRecording.Text)
        End If

        Dim Arch As Single
        If IsNumeric(TxtArch.Text) = False Then
            Arch = 0
        Else
            Arch = CSng(TxtArch.Text)
        End If

        Dim BuildPermit As Single
        If IsNumeric(TxtBuildPermit.Text) = False Then
            BuildPermit = 0
        Else
            BuildPermit = CSng(TxtBuildPermit.Text)
        End If

        Dim Engineering As Single
        If IsNumeric(TxtEngineering.Text) = False Then
            Engineering = 0
        Else
            Engineering = CSng(TxtEngineering.Text)
        End If

        Dim Surveying As Single
        If IsNumeric(TxtSurveying.Text) = False Then
            Surveying = 0
        Else
            Surveying = CSng(TxtSurveying.Text)
        End If

        Dim HomeInsp As Single
        If IsNumeric(TxtHomeInsp.Text) = False Then
            HomeInsp = 0
        Else
            HomeInsp = CSng(TxtHomeInsp.Text)
        End If

        Dim LoanOrigin As Single
        If IsNumeric(TxtLoanOrigin.Text) = False Then
            LoanOrigin = 0
        Else
            LoanOrigin = CSng(TxtLoanOrigin.Text)
        End If

        Dim BankLegal As Single
        If IsNumeric(TxtBankLegal.Text) = False Then
            BankLegal = 0
        Else
            BankLegal = CSng(TxtBankLegal.Text)
        End If

        Dim MrtgTax As Single
        If IsNumeric(TxtMrtgTax.Text) = False Then
            MrtgTax = 0
        Else
            MrtgTax = CSng(TxtMrtgTax.Text)
        End If

        Dim ProjectInt As Single
        If IsNumeric(TxtProjectInterest.Text) = False Then
            ProjectInt = 0
        Else
            ProjectInt = CSng(TxtProjectInterest.Text)
        End If

        Dim AppraisalFee As Single
        If IsNumeric(TxtAppraisalFee.Text) = False Then
            AppraisalFee = 0
        Else
            AppraisalFee = CSng(TxtAppraisalFee.Text)
        End If

        Dim Liability As Single
        If IsNumeric(TxtLiab.Text) = False Then
            Liability = 0
        Else
            Liability = CSng(TxtLiab.Text)
        End If

        Dim RealEstate As Single
        If IsNumeric(TxtRealestate.Text) = False Then
            RealEstate = 0
        Else
            RealEstate = CSng(TxtRealestate.Text)
        End If

        Dim LegalFeeSell As Single
        If IsNumeric(TxtLegalSell.Text) = False Then
            LegalFeeSell = 0
        Else
            LegalFeeSell = CSng(TxtLegalSell.Text)
        End If

        Dim XferTaxSell As Single
        If IsNumeric(TxtXferSell.Text) = False Then
            XferTaxSell = 0
        Else
            XferTaxSell = CSng(TxtXferSell.Text)
        End If

        Dim StagingCost As Single
        If IsNumeric(TxtStaging.Text) = False Then
            StagingCost = 0
        Else
            StagingCost = CSng(TxtStaging.Text)
        End If

        Dim Concessions As Single
        If IsNumeric(TxtConseccion.Text) = False Then
            Concessions = 0
        Else
            Concessions = CSng(TxtConseccion.Text)
        End If
        Dim WorkersComp As Single
        If IsNumeric(TxtWC.Text) = False Then
            WorkersComp = 0
        Else
            WorkersComp = CSng(TxtWC.Text)
        End If

        Dim Utility As Single
        If IsNumeric(TxtUtility.Text) = False Then
            Utility = 0
        Else
            Utility = CSng(TxtUtility.Text)
        End If

        Dim PropTax As Single
        If IsNumeric(TxtPropTax.Text) = False Then
            PropTax = 0
        Else
            PropTax = CSng(TxtPropTax.Text)
        End If

        ' Single holds about 7 significant digits. A total of 1234567.89 is kept as 1234567.875,
        ' so large totals lose their cents.
        Dim TotSoftCost As Single

        TotSoftCost = Legal + TitleIns + BuildRisk + TitleXfr + Record + Arch + BuildPermit + Engineering + Surveying + HomeInsp + LoanOrigin + BankLegal + MrtgTax + ProjectInt + AppraisalFee + RealEstate _
            + LegalFeeSell + XferTaxSell + StagingCost + Liability + WorkersComp + Utility + PropTax + Concessions
        MainForm.SoftCostTotal = TotSoftCost
    End Sub
    ''' <summary>
    ''' Empties every input box. The next Calculate then gives 0, but MainForm.SoftCostTotal keeps
    ''' its old value until Calculate runs.
    ''' </summary>
    Public Sub Clear()
        TxtAppraisalFee.Text = ""
        TxtArch.Text = ""
        TxtBankLegal.Text = ""
        TxtBuildPermit.Text = ""
        TxtBuildRisk.Text = ""
        TxtConseccion.Text = ""
        TxtEngineering.Text = ""
        TxtHomeInsp.Text = ""
        TxtLegal.Text = ""
        TxtLegalSell.Text = ""
        TxtLiab.Text = ""
        TxtLoanOrigin.Text = ""
        TxtMrtgTax.Text = ""
        TxtProjectInterest.Text = ""
        TxtPropTax.Text = ""
        TxtRealestate.Text = ""
        TxtRecording.Text = ""
        TxtStaging.Text = ""
        TxtSurveying.Text = ""
        TxtTitleIns.Text = ""
        TxtTitleXfr.Text = ""
        TxtUtility.Text = ""
        TxtWC.Text = ""
        TxtXferSell.Text = ""
    End Sub
    Public Sub SCDataBindings()


    End Sub

    ''' <summary>
    ''' Saves the boxes to the row keyed by the customer name and project text shown on MainForm.
    ''' </summary>
    Public Sub UpDateSoftCost()
        Dim CustName As String = MainForm.CboCustName.Text
        Dim CustProj As String = MainForm.CboCustProject.Text

        ' Unlike Calculate, these conversions do not turn blank or non-numeric text into 0. Every
        ' box must hold a number before saving, or the conversion throws and nothing is written.
        ' Currency text such as "$1,500.00" converts.
        Dim Legal As Decimal = TxtLegal.Text
        Dim TitleIns As Decimal = TxtTitleIns.Text
        Dim BuildRisk As Decimal = TxtBuildRisk.Text
        Dim TitleXfr As Decimal = TxtTitleXfr.Text
        Dim Record As Decimal = TxtRecording.Text
        Dim Arch As Decimal = TxtArch.Text
        Dim BuildPermit As Decimal = TxtBuildPermit.Text
        Dim Engineering As Decimal = TxtEngineering.Text
        Dim Surveying As Decimal = TxtSurveying.Text
        Dim HomeInsp As Decimal = TxtHomeInsp.Text
        Dim LoanOrigin As Decimal = TxtLoanOrigin.Text
        Dim BankLegal As Decimal = TxtBankLegal.Text
        Dim MrtgTax As Decimal = TxtMrtgTax.Text
        Dim ProjectInt As Decimal = TxtProjectInterest.Text
        Dim AppraisalFee As Decimal = TxtAppraisalFee.Text
        Dim Liability As Decimal = TxtLiab.Text
        Dim RealEstate As Decimal = TxtRealestate.Text
        Dim LegalFeeSell As Decimal = TxtLegalSell.Text
        Dim XferTaxSell As Decimal = TxtXferSell.Text
        Dim StagingCost As Decimal = TxtStaging.Text
        Dim Concessions As Decimal = TxtConseccion.Text
        Dim WorkersComp As Decimal = TxtWC.Text
        Dim Utility As Decimal = TxtUtility.Text
        Dim PropTax As Decimal = TxtPropTax.Text

        ' Arguments go in the order UpdateSoftCost takes them. This order differs from Calculate:
        ' Liability comes before RealEstate, and Concessions before WorkersComp. Keep it when
        ' adding a field.
        MainForm.SoftCostTblTableAdapter.UpdateSoftCost(CustName, CustProj, Legal, TitleIns, BuildRisk, TitleXfr, Record, _
                                                        Arch, BuildPermit, Engineering, Surveying, HomeInsp, LoanOrigin, _
                                                        BankLegal, MrtgTax, ProjectInt, AppraisalFee, Liability, RealEstate, _
                                                        LegalFeeSell, XferTaxSell, StagingCost, Concessions, WorkersComp, _
                                                        Utility, PropTax)

        ' Marks the rows held in SoftCostTbl as unchanged, so a later adapter Update does not send
        ' them again.
        MainForm.DataSet1.SoftCostTbl.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Reloads the boxes from the saved row for the customer and project selected on MainForm.
    ''' </summary>
    Public Sub FillByProject()
        Dim CustomerProject As String
        Dim CustomerName As String

        CustomerProject = MainForm.CboCustProject.Text
        CustomerName = MainForm.CboCustName.Text

        ' FillByNameJob replaces what SoftCostTbl holds with the rows matching this name and
        ' project.
        MainForm.SoftCostTblTableAdapter.FillByNameJob(MainForm.DataSet1.SoftCostTbl, CustomerName, CustomerProject)
        ' Item(0) needs at least one matching row; with none it throws before any box is filled.
        ' If several rows match, only the first is shown. Format "Currency" follows the current
        ' culture, e.g. 1500 shows as "$1,500.00" under en-US.
        TxtLegal.Text = Format(MainForm.DataSet1.SoftCostTbl.Item(0).LegalPurchase, "Currency")
        TxtTitleIns.Text = Format(MainForm.DataSet1.SoftCostTbl.Item(0).TitleIns, "Currency")
        TxtBuildRisk.Text = Format(MainForm.DataSet1.SoftCostTbl.Item(0).BuildersIns, "Currency")
        TxtTitleXfr.Text = Format(MainForm.DataSet1.SoftCostTbl.Item(0).TransferTaxBuy, "Currency")
        TxtLegal.Text = Format(MainForm.DataSet1.SoftCostTbl.Item(0).LegalPurchase, "Currency")
        TxtRecording.Text = Format(MainForm.DataSet1.SoftCostTbl.Item(0).RecordingFee, "Currency")
        TxtArch.Text = Format(MainForm.DataSet1.SoftCostTbl.Item(0).ArchFee, "Currency")
        TxtBuildPermit.Text = Format(MainForm.DataSet1.SoftCostTbl.Item(0).BuildingPermits, "Currency")
        TxtEngineering.Text = Format(MainForm.DataSet1.SoftCostTbl.Item(0).EngineeringFees, "Currency")
        TxtRealestate.Text = Format(MainForm.DataSet1.SoftCostTbl.Item(0).RealtorFee, "Currency")
        TxtLegalSell.Text = Format(MainForm.DataSet1.SoftCostTbl.Item(0).LegalFeeSell, "Currency")
        TxtXferSell.Text = Format(MainForm.DataSet1.SoftCostTbl.Item(0).TransferTaxSell, "Currency")
        TxtStaging.Text = Format(MainForm.DataSet1.SoftCostTbl.Item(0).StagingCost, "Currency")
        TxtConseccion.Text = Format(MainForm.DataSet1.SoftCostTbl.Item(0).Concessions, "Currency")
        TxtSurveying.Text = Format(MainForm.DataSet1.SoftCostTbl.Item(0).SurveyingFees, "Currency")
        TxtHomeInsp.Text = Format(MainForm.DataSet1.SoftCostTbl.Item(0).HomeInspection, "Currency")
        TxtLoanOrigin.Text = Format(MainForm.DataSet1.SoftCostTbl.Item(0).LoanOrigin, "Currency")
        TxtBankLegal.Text = Format(MainForm.DataSet1.SoftCostTbl.Item(0).BankLegalFee, "Currency")
        TxtMrtgTax.Text = Format(MainForm.DataSet1.SoftCostTbl.Item(0).MortgageTax, "Currency")
        TxtProjectInterest.Text = Format(MainForm.DataSet1.SoftCostTbl.Item(0).ProjectTotalInterest, "Currency")
        TxtAppraisalFee.Text = Format(MainForm.DataSet1.SoftCostTbl.Item(0).AppraisalFee, "Currency")
        TxtLiab.Text = Format(MainForm.DataSet1.SoftCostTbl.Item(0).LiabilityIns, "Currency")
        TxtWC.Text = Format(MainForm.DataSet1.SoftCostTbl.Item(0).WorkersComp, "Currency")
        TxtUtility.Text = Format(MainForm.DataSet1.SoftCostTbl.Item(0).Utilities, "Currency")
        TxtPropTax.Text = Format(MainForm.DataSet1.SoftCostTbl.Item(0).PropTax, "Currency")
    End Sub
End Class
