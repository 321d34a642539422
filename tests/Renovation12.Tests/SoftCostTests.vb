''' <summary>
''' The soft cost screen: its sum, the main window's totals, saving and loading a project's soft
''' costs.
''' </summary>
<TestFixture>
Public Class SoftCostTests
    Inherits WindowTest

    <Test>
    Public Sub CalculateAddsTheBoxesAsLoadedAndCountsBlankAndNonNumericAsZero()
        AddProject("Smith", "Kitchen")
        ' Stored values: 1500 + 250.25 + 1000 + 10 = 2760.25.
        Execute("UPDATE SoftCostTbl SET LegalPurchase = @p0, TitleIns = @p1, PropTax = @p2, Concessions = @p3", 1500D, 250.25D, 1000D, 10D)
        Choose("Smith", "Kitchen")
        ' A loaded project's figures show as currency text, which Calculate must read back as
        ' numbers.
        Assert.AreEqual("$1,500.00", FormSoftCost.TxtLegal.Text)

        FormSoftCost.Calculate()
        Assert.AreEqual(2760.25D, MainForm.SoftCostTotal)

        ' Blanking PropTax (1000) and writing "ten" in place of Concessions (10) lower the sum by
        ' 1010, to 1750.25.
        FormSoftCost.TxtPropTax.Text = ""
        FormSoftCost.TxtConseccion.Text = "ten"
        FormSoftCost.Calculate()
        Assert.AreEqual(1750.25D, MainForm.SoftCostTotal)
    End Sub

    <Test>
    Public Sub CalculateShowsTotalCostAndNetProfit()
        ' Soft total 1500 + 500 = 2000, total cost 100000 + 2000 = 102000, and profit 150000 -
        ' 102000 = 48000.
        Main.TxtPurchasePrice.Text = "$100,000.00"
        Main.TxtFinalSalePrice.Text = "150000"
        FormSoftCost.TxtLegal.Text = "1500"
        FormSoftCost.TxtStaging.Text = "500"
        Main.BtnCalculate.PerformClick()
        Assert.AreEqual("$2,000.00", Main.TxtTotalSoftCost.Text)
        Assert.AreEqual("$102,000.00", Main.TxtTotalCost.Text)
        Assert.AreEqual("$48,000.00", Main.TxtNetProfit.Text)

        ' A blank purchase price and a non-numeric sale price both count as zero, so profit is 0 -
        ' 2000, shown in parentheses as negative currency.
        Main.TxtPurchasePrice.Text = ""
        Main.TxtFinalSalePrice.Text = "a lot"
        Main.BtnCalculate.PerformClick()
        Assert.AreEqual("$2,000.00", Main.TxtTotalCost.Text)
        Assert.AreEqual("($2,000.00)", Main.TxtNetProfit.Text)

        ' 123456.78 + 100000.01 = 223456.79; with no purchase price, total cost equals the soft
        ' total.
        FormSoftCost.TxtLegal.Text = "123456.78"
        FormSoftCost.TxtStaging.Text = "100000.01"
        Main.BtnCalculate.PerformClick()
        Assert.AreEqual("$223,456.79", Main.TxtTotalSoftCost.Text)
        Assert.AreEqual("$223,456.79", Main.TxtTotalCost.Text)
    End Sub

    <Test>
    Public Sub SaveProjectKeepsTheSoftCostsAndFigures()
        AddProject("Smith", "Kitchen")
        AddProject("Smith", "Bath")
        Choose("Smith", "Kitchen")
        Dim Boxes As List(Of TextBox) = TextBoxesOf(FormSoftCost)
        ' 24 boxes hold 100 through 123, which sum to 24 × 223 / 2 = 2676. With the hard costs at
        ' zero, total cost is 90000 + 2676 = 92676, and profit is 200000 - 92676 = 107324.
        Assert.AreEqual(24, Boxes.Count)
        For I As Integer = 0 To Boxes.Count - 1
            Boxes(I).Text = CStr(100 + I)
        Next
        Main.TxtPurchasePrice.Text = "90000"
        Main.TxtFinalSalePrice.Text = "200000"
        Main.BtnCalculate.PerformClick()
        Main.BtnSave.PerformClick()

        Main.BtnClear.PerformClick()
        ' Clear empties the box, so the values checked after reloading come from the database.
        Assert.AreEqual("", FormSoftCost.TxtLegal.Text)
        Choose("Smith", "Bath")
        Choose("Smith", "Kitchen")
        For I As Integer = 0 To Boxes.Count - 1
            Assert.AreEqual(Format(100 + I, "Currency"), Boxes(I).Text, Boxes(I).Name)
        Next
        Assert.AreEqual("$90,000.00", Main.TxtPurchasePrice.Text)
        Assert.AreEqual("$200,000.00", Main.TxtFinalSalePrice.Text)
        Assert.AreEqual("$2,676.00", Main.TxtTotalSoftCost.Text)
        Assert.AreEqual("$92,676.00", Main.TxtTotalCost.Text)
        Assert.AreEqual("$107,324.00", Main.TxtNetProfit.Text)
        ' Saving replaces the fixed RecordDate that AddProject wrote with today's short date.
        Assert.AreEqual(Date.Today.ToShortDateString, RowsOf("CustInfo", "Smith", "Kitchen").Rows(0)("RecordDate"))
        ' The other project keeps its zero, so saving writes only the chosen project.
        Assert.AreEqual(0D, RowsOf("SoftCostTbl", "Smith", "Bath").Rows(0)("LegalPurchase"))
    End Sub

    <Test>
    Public Sub SaveProjectCountsABlankBoxAsZero()
        AddProject("Smith", "Kitchen")
        ' Preloaded so the zero check below proves that a blank box overwrites a stored value.
        Execute("UPDATE SoftCostTbl SET PropTax = @p0", 50D)
        Choose("Smith", "Kitchen")
        FormSoftCost.TxtLegal.Text = "700"
        FormSoftCost.TxtPropTax.Text = ""
        Main.BtnSave.PerformClick()
        Assert.AreEqual(700D, RowsOf("SoftCostTbl", "Smith", "Kitchen").Rows(0)("LegalPurchase"))
        Assert.AreEqual(0D, RowsOf("SoftCostTbl", "Smith", "Kitchen").Rows(0)("PropTax"))
    End Sub
End Class
