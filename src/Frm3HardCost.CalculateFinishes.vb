' Three calculations total the finish-stage costs that the user types into the form, each covering
' one group: trim, painting and cabinets; floor coverings; and appliances with service and cleanup
' items. Each one reads its group's text boxes, turns any entry that is not numeric into zero,
' adds the values as Decimal, and stores the sum in a class-level total field. It then shows that
' sum, formatted as currency, in the group's total box. The three are independent of each other
' and can run in any order, because none reads another's total.
Option Strict Off
Option Explicit On
Partial Public Class Frm3HardCost
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Adds up sixteen inputs: five for trim work, five for interior and exterior paint and caulk,
    ''' and six for kitchen, bath and medicine cabinets, tops and cabinet labor. The result goes
    ''' into tTrimCabs, so this is more than trim alone.
    ''' </summary>
    Private Sub TrimCalc()

        Dim Mould As Decimal
        Dim Door As Decimal
        Dim Window As Decimal
        Dim TrimLab As Decimal
        Dim Railing As Decimal

        Dim PaintMat As Decimal
        Dim PaintLab As Decimal
        Dim Caulk As Decimal
        Dim ExPaintMat As Decimal
        Dim ExPaintLab As Decimal


        Dim KCabs As Decimal
        Dim KTops As Decimal
        Dim BCabs As Decimal
        Dim BTops As Decimal

        Dim MedCabs As Decimal
        Dim CabinetLabor As Decimal
        ' Each input uses the same guard. Text such as "n/a" fails IsNumeric and counts as 0
        ' rather than reaching CType, where it would throw InvalidCastException. Negative entries
        ' pass the check, so a credit such as "-50" lowers the total.
        If Not IsNumeric(TxtMouldings.Text) Then
            Mould = 0
        Else
            Mould = CType(TxtMouldings.Text, Decimal)
        End If

        If Not IsNumeric(TxtIntDoors.Text) Then
            Door = 0
        Else
            Door = CType(TxtIntDoors.Text, Decimal)
        End If

        If Not IsNumeric(TxtWindowExtensions.Text) Then
            Window = 0
        Else
            Window = CType(TxtWindowExtensions.Text, Decimal)
        End If

        If Not IsNumeric(TxtTrimLabor.Text) Then
            TrimLab = 0
        Else
            TrimLab = CType(TxtTrimLabor.Text, Decimal)
        End If

        If Not IsNumeric(TxtRailings.Text) Then
            Railing = 0
        Else
            Railing = CType(TxtRailings.Text, Decimal)
        End If

        If Not IsNumeric(TxtPaintMat.Text) Then
            PaintMat = 0
        Else
            PaintMat = CType(TxtPaintMat.Text, Decimal)
        End If

        If Not IsNumeric(TxtPaintLabor.Text) Then
            PaintLab = 0
        Else
            PaintLab = CType(TxtPaintLabor.Text, Decimal)
        End If

        If Not IsNumeric(TxtCaulk.Text) Then
            Caulk = 0
        Else
            Caulk = CType(TxtCaulk.Text, Decimal)
        End If

        If Not IsNumeric(TxtExtPaintMat.Text) Then
            ExPaintMat = 0
        Else
            ExPaintMat = CType(TxtExtPaintMat.Text, Decimal)
        End If

        If Not IsNumeric(TxtExtPaintLab.Text) Then
            ExPaintLab = 0
        Else
            ExPaintLab = CType(TxtExtPaintLab.Text, Decimal)
        End If

        If Not IsNumeric(TxtKitCab.Text) Then
            KCabs = 0
        Else
            KCabs = CType(TxtKitCab.Text, Decimal)
        End If

        If Not IsNumeric(TxtKitTops.Text) Then
            KTops = 0
        Else
            KTops = CType(TxtKitTops.Text, Decimal)
        End If

        If Not IsNumeric(TxtBathCab.Text) Then
            BCabs = 0
        Else
            BCabs = CType(TxtBathCab.Text, Decimal)
        End If

        If Not IsNumeric(TxtBathTops.Text) Then
            BTops = 0
        Else
            BTops = CType(TxtBathTops.Text, Decimal)
        End If

        If Not IsNumeric(TxtMedCab.Text) Then
            MedCabs = 0
        Else
            MedCabs = CType(TxtMedCab.Text, Decimal)
        End If

        If Not IsNumeric(TxtCabinetLabor.Text) Then
            CabinetLabor = 0
        Else
            CabinetLabor = CType(TxtCabinetLabor.Text, Decimal)
        End If
        ' The field is assigned, not added to, so calling this again replaces the old total and
        ' never double counts. For example, Mould 100 and Door 250.50 with every other box
        ' non-numeric gives 350.50.
        tTrimCabs = Mould + Door + Window + TrimLab + Railing + PaintMat + PaintLab + Caulk + ExPaintMat + ExPaintLab + KCabs + KTops + BCabs + BTops + MedCabs + CabinetLabor
        ' Format with "Currency" follows the current culture, so 350.50 shows as "$350.50" under
        ' en-US. The unrounded Decimal stays in tTrimCabs.
        TxtTotalTrim.Text = Format(tTrimCabs, "Currency")
    End Sub
    ''' <summary>
    ''' Totals the six floor-finish inputs: carpet, vinyl, oak refinishing, new oak, and ceramic
    ''' material and labor. The sum goes into tFloorFinishes and its display box.
    ''' </summary>
    Private Sub FloorFinishCalc()
        Dim Rug As Decimal
        If Not IsNumeric(TxtCarpeting.Text) Then
            Rug = 0
        Else
            Rug = CType(TxtCarpeting.Text, Decimal)
        End If
        Dim VinylFloor As Decimal
        Dim OakFloorRefin As Decimal
        Dim OakFloorNew As Decimal
        Dim CeramicMat As Decimal
        Dim CeramicLab As Decimal

        If Not IsNumeric(TxtVinylFloor.Text) Then
            VinylFloor = 0
        Else
            VinylFloor = CType(TxtVinylFloor.Text, Decimal)
        End If
        If Not IsNumeric(TxtRefinishOakFloor.Text) Then
            OakFloorRefin = 0
        Else
            OakFloorRefin = CType(TxtRefinishOakFloor.Text, Decimal)
        End If
        If Not IsNumeric(TxtInstallNewOak.Text) Then
            OakFloorNew = 0
        Else
            OakFloorNew = CType(TxtInstallNewOak.Text, Decimal)
        End If

        If Not IsNumeric(TxtCeramicMaterial.Text) Then
            CeramicMat = 0
        Else
            CeramicMat = CType(TxtCeramicMaterial.Text, Decimal)
        End If
        If Not IsNumeric(TxtCeramicLab.Text) Then
            CeramicLab = 0
        Else
            CeramicLab = CType(TxtCeramicLab.Text, Decimal)
        End If
        ' For example, carpet 1200 and ceramic labor 300, with the other four boxes non-numeric,
        ' gives 1500, which overwrites any earlier value.
        tFloorFinishes = Rug + VinylFloor + OakFloorRefin + OakFloorNew + CeramicMat + CeramicLab
        TxtTotalFloorFinish.Text = Format(tFloorFinishes, "Currency")
    End Sub
    ''' <summary>
    ''' Totals eleven inputs into tServiceMisc. They are six appliances, a closet system, final
    ''' mechanical service, mechanical warranty, service work material and final cleanup.
    ''' </summary>
    Private Sub ServiceCalc()
        Dim Range As Decimal
        Dim Hood As Decimal
        Dim DishWash As Decimal
        Dim Refridg As Decimal
        Dim Washer As Decimal
        Dim Drier As Decimal
        Dim ClosetSystem As Decimal
        Dim ServiceMechFinal As Decimal
        Dim MechWarranty As Decimal
        Dim ServiceMat As Decimal
        Dim FinalCleanup As Decimal
        ' The same IsNumeric guard as above applies, so any box that holds non-numeric text adds
        ' nothing to the sum.
        If Not IsNumeric(TxtAppRange.Text) Then
            Range = 0
        Else
            Range = CType(TxtAppRange.Text, Decimal)
        End If

        If Not IsNumeric(TxtAppHood.Text) Then
            Hood = 0
        Else
            Hood = CType(TxtAppHood.Text, Decimal)
        End If

        If Not IsNumeric(TxtAppDishWash.Text) Then
            DishWash = 0
        Else
            DishWash = CType(TxtAppDishWash.Text, Decimal)
        End If
        If Not IsNumeric(TxtAppRefridg.Text) Then
            Refridg = 0
        Else
            Refridg = CType(TxtAppRefridg.Text, Decimal)
        End If
        If Not IsNumeric(TxtAppWasher.Text) Then
            Washer = 0
        Else
            Washer = CType(TxtAppWasher.Text, Decimal)
        End If

        If Not IsNumeric(TxtAppDrier.Text) Then
            Drier = 0
        Else
            Drier = CType(TxtAppDrier.Text, Decimal)
        End If
        If Not IsNumeric(TxtClosetSystem.Text) Then
            ClosetSystem = 0
        Else
            ClosetSystem = CType(TxtClosetSystem.Text, Decimal)
        End If
        If Not IsNumeric(TxtServiceMechFinal.Text) Then
            ServiceMechFinal = 0
        Else
            ServiceMechFinal = CType(TxtServiceMechFinal.Text, Decimal)
        End If
        If Not IsNumeric(TxtServiceMechWarranty.Text) Then
            MechWarranty = 0
        Else
            MechWarranty = CType(TxtServiceMechWarranty.Text, Decimal)
        End If
        If Not IsNumeric(TxtServiceWorkMaterial.Text) Then
            ServiceMat = 0
        Else
            ServiceMat = CType(TxtServiceWorkMaterial.Text, Decimal)
        End If
        If Not IsNumeric(TxtFinalClean.Text) Then
            FinalCleanup = 0
        Else
            FinalCleanup = CType(TxtFinalClean.Text, Decimal)
        End If

        ' Like the other two totals, this replaces the previous value on each call. For example,
        ' range 800, dishwasher 600 and final cleanup 250, with all else non-numeric, gives 1650.
        tServiceMisc = Range + Hood + DishWash + Refridg + Washer + Drier + ClosetSystem + ServiceMechFinal + MechWarranty + ServiceMat + FinalCleanup
        TxtTotalService.Text = Format(tServiceMisc, "Currency")
    End Sub

End Class
