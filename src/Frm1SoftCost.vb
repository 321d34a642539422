''' <summary>
''' Keeps one project's soft-cost figures in 24 text boxes, loads them from SoftCostTbl through
''' MainForm's table adapter, saves them back, and sums them for MainForm. FillByProject reads the
''' row for the customer name and project currently chosen in MainForm's combo boxes and writes each
''' amount as currency text. Calculate and UpDateSoftCost read the same boxes back and treat blank
''' or non-numeric text as 0. Calculate only sets MainForm.SoftCostTotal and shows nothing itself,
''' so callers must read that field afterwards. Clear empties every box, and FillByProject calls it
''' when no row matches.
''' </summary>
Public Class Frm1SoftCost
    Private Sub Frm1SoftCost_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Turns each of the 24 boxes into a Decimal and stores their sum in MainForm.SoftCostTotal,
    ''' leaving the boxes unchanged. Testing IsNumeric before CDec keeps CDec from throwing
    ''' InvalidCastException on blank or typed-in non-numeric text, so one bad box counts as 0
    ''' instead of stopping the whole total.
    ''' </summary>
    Public Sub Calculate()
        Dim Legal As Decimal
        ' IsNumeric and CDec both accept currency text such as "$1,500.00" under the current
        ' culture, which is how FillByProject writes the boxes. So loaded figures add up without
        ' being reformatted.
        If IsNumeric(TxtLegal.Text) = False Then
            Legal = 0
        Else
            Legal = CDec(TxtLegal.Text)
        End If

        ' Every amount follows the same test-then-convert pattern. A new cost box needs its own
        ' block here, a term in the sum below, a line in Clear and FillByProject, and an argument
        ' in UpDateSoftCost's adapter call.
        Dim TitleIns As Decimal
        If IsNumeric(TxtTitleIns.Text) = False Then
            TitleIns = 0
        Else
            TitleIns = CDec(TxtTitleIns.Text)
        End If

        Dim BuildRisk As Decimal
        If IsNumeric(TxtBuildRisk.Text) = False Then
            BuildRisk = 0
        Else
            BuildRisk = CDec(TxtBuildRisk.Text)
        End If

        Dim TitleXfr As Decimal
        If IsNumeric(TxtTitleXfr.Text) = False Then
            TitleXfr = 0
        Else
            TitleXfr = CDec(TxtTitleXfr.Text)
        End If

        Dim Record As Decimal
        If IsNumeric(TxtRecording.Text) = False Then
            Record = 0
        Else
            Record = CDec(TxtRecording.Text)
        End If

        Dim Arch As Decimal
        If IsNumeric(TxtArch.Text) = False Then
            Arch = 0
        Else
            Arch = CDec(TxtArch.Text)
        End If

        Dim BuildPermit As Decimal
        If IsNumeric(TxtBuildPermit.Text) = False Then
            BuildPermit = 0
        Else
            BuildPermit = CDec(TxtBuildPermit.Text)
        End If

        Dim Engineering As Decimal
        If IsNumeric(TxtEngineering.Text) = False Then
            Engineering = 0
        Else
            Engineering = CDec(TxtEngineering.Text)
        End If

        Dim Surveying As Decimal
        If IsNumeric(TxtSurveying.Text) = False Then
            Surveying = 0
        Else
            Surveying = CDec(TxtSurveying.Text)
        End If

        Dim HomeInsp As Decimal
        If IsNumeric(TxtHomeInsp.Text) = False Then
            HomeInsp = 0
        Else
            HomeInsp = CDec(TxtHomeInsp.Text)
        End If

        Dim LoanOrigin As Decimal
        If IsNumeric(TxtLoanOrigin.Text) = False Then
            LoanOrigin = 0
        Else
            LoanOrigin = CDec(TxtLoanOrigin.Text)
        End If

        Dim BankLegal As Decimal
        If IsNumeric(TxtBankLegal.Text) = False Then
            BankLegal = 0
        Else
            BankLegal = CDec(TxtBankLegal.Text)
        End If

        Dim MrtgTax As Decimal
        If IsNumeric(TxtMrtgTax.Text) = False Then
            MrtgTax = 0
        Else
            MrtgTax = CDec(TxtMrtgTax.Text)
        End If

        Dim ProjectInt As Decimal
        If IsNumeric(TxtProjectInterest.Text) = False Then
            ProjectInt = 0
        Else
            ProjectInt = CDec(TxtProjectInterest.Text)
        End If

        Dim AppraisalFee As Decimal
        If IsNumeric(TxtAppraisalFee.Text) = False Then
            AppraisalFee = 0
        Else
            AppraisalFee = CDec(TxtAppraisalFee.Text)
        End If

        Dim Liability As Decimal
        If IsNumeric(TxtLiab.Text) = False Then
            Liability = 0
        Else
            Liability = CDec(TxtLiab.Text)
        End If

        Dim RealEstate As Decimal
        If IsNumeric(TxtRealestate.Text) = False Then
            RealEstate = 0
        Else
            RealEstate = CDec(TxtRealestate.Text)
        End If

        Dim LegalFeeSell As Decimal
        If IsNumeric(TxtLegalSell.Text) = False Then
            LegalFeeSell = 0
        Else
            LegalFeeSell = CDec(TxtLegalSell.Text)
        End If

        Dim XferTaxSell As Decimal
        If IsNumeric(TxtXferSell.Text) = False Then
            XferTaxSell = 0
        Else
            XferTaxSell = CDec(TxtXferSell.Text)
        End If

        Dim StagingCost As Decimal
        If IsNumeric(TxtStaging.Text) = False Then
            StagingCost = 0
        Else
            StagingCost = CDec(TxtStaging.Text)
        End If

        Dim Concessions As Decimal
        If IsNumeric(TxtConseccion.Text) = False Then
            Concessions = 0
        Else
            Concessions = CDec(TxtConseccion.Text)
        End If
        Dim WorkersComp As Decimal
        If IsNumeric(TxtWC.Text) = False Then
            WorkersComp = 0
        Else
            WorkersComp = CDec(TxtWC.Text)
        End If

        Dim Utility As Decimal
        If IsNumeric(TxtUtility.Text) = False Then
            Utility = 0
        Else
            Utility = CDec(TxtUtility.Text)
        End If

        Dim PropTax As Decimal
        If IsNumeric(TxtPropTax.Text) = False Then
            PropTax = 0
        Else
            PropTax = CDec(TxtPropTax.Text)
        End If

        ' Example: with TxtLegal holding "$1,500.00", TxtArch holding "250" and every other box
        ' blank or holding text like "n/a", the sum is 1500 + 250 = 1750. Each of the 24 variables
        ' must appear here once; leaving one out drops that cost from the total without any error.
        MainForm.SoftCostTotal = Legal + TitleIns + BuildRisk + TitleXfr + Record + Arch + BuildPermit + Engineering + Surveying + HomeInsp + LoanOrigin + BankLegal + MrtgTax + ProjectInt + AppraisalFee + RealEstate _
            + LegalFeeSell + XferTaxSell + StagingCost + Liability + WorkersComp + Utility + PropTax + Concessions
    End Sub
    ''' <summary>
    ''' Empties all 24 boxes, so a Calculate that follows gives a total of 0. Nothing in the dataset
    ''' or the database is touched here.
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
    ''' Writes the current box values through the adapter's UpdateSoftCost query, keyed by the
    ''' customer name and project shown in MainForm's combo boxes. Those two texts must still show
    ''' the project that FillByProject loaded. If they were changed in between, the query is given
    ''' the newly shown pair instead.
    ''' </summary>
    Public Sub UpDateSoftCost()
        Dim CustName As String = MainForm.CboCustName.Text
        Dim CustProj As String = MainForm.CboCustProject.Text

        ' As in Calculate, blank or non-numeric text counts as 0. Currency text such as
        ' "$1,500.00" converts.
        Dim Legal As Decimal = Amount(TxtLegal)
        Dim TitleIns As Decimal = Amount(TxtTitleIns)
        Dim BuildRisk As Decimal = Amount(TxtBuildRisk)
        Dim TitleXfr As Decimal = Amount(TxtTitleXfr)
        Dim Record As Decimal = Amount(TxtRecording)
        Dim Arch As Decimal = Amount(TxtArch)
        Dim BuildPermit As Decimal = Amount(TxtBuildPermit)
        Dim Engineering As Decimal = Amount(TxtEngineering)
        Dim Surveying As Decimal = Amount(TxtSurveying)
        Dim HomeInsp As Decimal = Amount(TxtHomeInsp)
        Dim LoanOrigin As Decimal = Amount(TxtLoanOrigin)
        Dim BankLegal As Decimal = Amount(TxtBankLegal)
        Dim MrtgTax As Decimal = Amount(TxtMrtgTax)
        Dim ProjectInt As Decimal = Amount(TxtProjectInterest)
        Dim AppraisalFee As Decimal = Amount(TxtAppraisalFee)
        Dim Liability As Decimal = Amount(TxtLiab)
        Dim RealEstate As Decimal = Amount(TxtRealestate)
        Dim LegalFeeSell As Decimal = Amount(TxtLegalSell)
        Dim XferTaxSell As Decimal = Amount(TxtXferSell)
        Dim StagingCost As Decimal = Amount(TxtStaging)
        Dim Concessions As Decimal = Amount(TxtConseccion)
        Dim WorkersComp As Decimal = Amount(TxtWC)
        Dim Utility As Decimal = Amount(TxtUtility)
        Dim PropTax As Decimal = Amount(TxtPropTax)

        ' Arguments are positional and all the amounts are Decimal, so this order must match the
        ' adapter method's parameter list exactly. Swapping two would still compile and would
        ' store each value in the other's column. Liability comes before RealEstate, and
        ' Concessions before WorkersComp, unlike the order in Calculate.
        MainForm.SoftCostTblTableAdapter.UpdateSoftCost(CustName, CustProj, Legal, TitleIns, BuildRisk, TitleXfr, Record, _
                                                        Arch, BuildPermit, Engineering, Surveying, HomeInsp, LoanOrigin, _
                                                        BankLegal, MrtgTax, ProjectInt, AppraisalFee, Liability, RealEstate, _
                                                        LegalFeeSell, XferTaxSell, StagingCost, Concessions, WorkersComp, _
                                                        Utility, PropTax)

        ' AcceptChanges marks every row in the in-memory SoftCostTbl as unchanged and clears the
        ' pending edits it records. It sends nothing to the database itself.
        MainForm.DataSet1.SoftCostTbl.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Loads the soft-cost row for the customer name and project chosen on MainForm into the boxes.
    ''' FillByNameJob fills MainForm.DataSet1.SoftCostTbl, the same table on which UpDateSoftCost
    ''' calls AcceptChanges.
    ''' </summary>
    Public Sub FillByProject()
        Dim CustomerProject As String
        Dim CustomerName As String

        CustomerProject = MainForm.CboCustProject.Text
        CustomerName = MainForm.CboCustName.Text

        MainForm.SoftCostTblTableAdapter.FillByNameJob(MainForm.DataSet1.SoftCostTbl, CustomerName, CustomerProject)
        ' With no matching row the boxes are emptied. If several rows match, only the first is
        ' shown. Format "Currency" follows the current culture, e.g. 1500 shows as "$1,500.00"
        ' under en-US.
        If MainForm.DataSet1.SoftCostTbl.Count = 0 Then
            Clear()
            Exit Sub
        End If
        ' Each box takes its value from a differently named column, for example TxtBuildRisk from
        ' BuildersIns and TxtRealestate from RealtorFee. This pairing must agree with the one
        ' implied by UpDateSoftCost's argument order, or a value loaded into one box is saved to
        ' another column.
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
        ' Every box is overwritten by this point, so any figures typed before loading a project
        ' are discarded without being saved.
        TxtPropTax.Text = Format(MainForm.DataSet1.SoftCostTbl.Item(0).PropTax, "Currency")
    End Sub
End Class
