' Loads the saved hard-cost estimate for one customer and project into this form's text boxes and
' check boxes. FillByProject takes the customer name and project from MainForm's two combo boxes
' and passes them to the HardCost and HardCostTwo table adapters. Those adapters fill the matching
' tables in MainForm's shared DataSet1, so those tables hold the fetched rows after the call. The
' method then copies the first row of each table, field by field, onto the form. Money columns
' become currency text, and flag columns set check boxes directly. The form keeps no data of its
' own here; what it shows is a formatted copy of the dataset rows at the time of the call.
Partial Public Class Frm3HardCost
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When HardCost or HardCostTwo has no row for the typed customer and project, the screen is
    ''' cleared. When several rows match, only the first row of each table is shown and the rest
    ''' are ignored.
    ''' </summary>
    Public Sub FillByProject()
        ' Both lookup keys come from the combo boxes' Text property, so whatever is typed there is
        ' used as it stands, even if it matches no item in the drop-down list.
        Dim Project As String
        Dim CustomerName As String
        Project = MainForm.CboCustProject.Text
        CustomerName = MainForm.CboCustName.Text

        ' Both tables are filled with the same two keys, customer name first and project second,
        ' before anything is checked. This way the count test below sees the result of this lookup
        ' for both tables. Swapping the arguments would search with the name as the project and
        ' the project as the name.
        MainForm.HardCostTableAdapter.FillByNameJob(MainForm.DataSet1.HardCost, CustomerName, Project)
        MainForm.HardCostTwoTableAdapter.FillByNameJob(MainForm.DataSet1.HardCostTwo, CustomerName, Project)
        ' The guard is needed because every later line reads row 0 of one of the tables, and
        ' indexing row 0 of an empty table would throw. OrElse stops at the first empty table. For
        ' example, one HardCost row with zero HardCostTwo rows still clears the screen and shows
        ' nothing from HardCost.
        If MainForm.DataSet1.HardCost.Count = 0 OrElse MainForm.DataSet1.HardCostTwo.Count = 0 Then
            Clear()
            Exit Sub
        End If
        ' Format$ with the named format "Currency" uses the current culture's symbol, digit
        ' grouping and two decimals. Under US English settings a stored 1234.5 shows as $1,234.50.
        ' Each box therefore holds display text, not a plain number, and anything reading it back
        ' must allow for the symbol and separators.
        TxtDEle.Text = Format$(MainForm.DataSet1.HardCost(0).dElectrical, "Currency")
        TxtDRemoveEle.Text = Format$(MainForm.DataSet1.HardCost(0).dRemoveEleService, "Currency")
        TxtDRemoveGas.Text = Format$(MainForm.DataSet1.HardCost(0).dRemoveGas, "Currency")
        TxtDPlumbLines.Text = Format$(MainForm.DataSet1.HardCost(0).dPlumbing, "Currency")
        TxtDCabs.Text = Format$(MainForm.DataSet1.HardCost(0).dCab, "Currency")
        TxtDFlooring.Text = Format$(MainForm.DataSet1.HardCost(0).dFlooring, "Currency")
        TxtDMiscLabor.Text = Format$(MainForm.DataSet1.HardCost(0).dMiscLabor, "Currency")
        TxtDCeramic.Text = Format$(MainForm.DataSet1.HardCost(0).dCeramic, "Currency")
        TxtDSheetrock.Text = Format$(MainForm.DataSet1.HardCost(0).dSheetrock, "Currency")
        TxtDFraming.Text = Format$(MainForm.DataSet1.HardCost(0).dFraming, "Currency")
        TxtDFoundation.Text = Format$(MainForm.DataSet1.HardCost(0).dFoundation, "Currency")
        TxtDLandscape.Text = Format$(MainForm.DataSet1.HardCost(0).dLandscaping, "Currency")
        TxtDAuxilaryBuild.Text = Format$(MainForm.DataSet1.HardCost(0).dAuxBuilding, "Currency")
        TxtDDumster.Text = Format$(MainForm.DataSet1.HardCost(0).dDumpster, "Currency")
        ' The demolition total is the value stored in the row, not a sum of the boxes filled
        ' above. If the saved parts and the saved total disagree, the screen shows both exactly as
        ' stored.
        TxtTotalDemo.Text = Format$(MainForm.DataSet1.HardCost(0).dTotalDemoCost, "Currency")
        ' Flag columns are assigned straight to Checked as true or false, with no formatting step,
        ' unlike the money columns around them.
        CBCallDig.Checked = MainForm.DataSet1.HardCost(0).dTFCallFirst
        CBDRoadOpen.Checked = MainForm.DataSet1.HardCost(0).dTFRoadOpen
        CBDPhone.Checked = MainForm.DataSet1.HardCost(0).dTFPhoneDisconnect
        CBDEledisconnect.Checked = MainForm.DataSet1.HardCost(0).dTFEleDisconnect
        CBDWater.Checked = MainForm.DataSet1.HardCost(0).dTFWaterTurnOff
        CBDSeptic.Checked = MainForm.DataSet1.HardCost(0).dTFLocateSeptic
        CBDBuilding.Checked = MainForm.DataSet1.HardCost(0).dTFBuildingPermit
        CBDPropLine.Checked = MainForm.DataSet1.HardCost(0).dTFLocatePropLine
        CBDWetlands.Checked = MainForm.DataSet1.HardCost(0).dTFLocateWetLands
        ' The assignments run in the same order as the boxes, group by group. Each line pairs one
        ' box with one column of the same first row.
        TxtEtree.Text = Format$(MainForm.DataSet1.HardCost(0).eTreeRemoval, "Currency")
        TxtEExcavation.Text = Format$(MainForm.DataSet1.HardCost(0).eExcavation, "Currency")
        TxtESlabFill.Text = Format$(MainForm.DataSet1.HardCost(0).eSlabFill, "Currency")
        TxtEBackFill.Text = Format$(MainForm.DataSet1.HardCost(0).eBackFill, "Currency")
        TxtEFootingDrain.Text = Format$(MainForm.DataSet1.HardCost(0).eFootingDrain, "Currency")
        TxtEWaterProof.Text = Format$(MainForm.DataSet1.HardCost(0).eWaterProof, "Currency")
        TxtESonotubes.Text = Format$(MainForm.DataSet1.HardCost(0).eSonoTubes, "Currency")
        TxtERemoveOilTank.Text = Format$(MainForm.DataSet1.HardCost(0).eRemoveOilTank, "Currency")
        TxtEEleTrench.Text = Format$(MainForm.DataSet1.HardCost(0).eEleServiceTrench, "Currency")
        TxtEWaterTrench.Text = Format$(MainForm.DataSet1.HardCost(0).eWaterServiceTrench, "Currency")
        TxtEGasTrench.Text = Format$(MainForm.DataSet1.HardCost(0).eGasServiceTrench, "Currency")
        TxtEExpandSeptic.Text = Format$(MainForm.DataSet1.HardCost(0).eExpandSeptic, "Currency")
        TxtEDriveReplace.Text = Format$(MainForm.DataSet1.HardCost(0).eDriveReplace, "Currency")
        TxtEReplaceWaterMain.Text = Format$(MainForm.DataSet1.HardCost(0).eWaterMainReplace, "Currency")
        TxtEReplaceSeptic.Text = Format$(MainForm.DataSet1.HardCost(0).eSepticReplace, "Currency")
        ' Box names and column names do not always match, so go by the column on each line. Here
        ' TxtLandscapeRepairs shows lRepairs.
        TxtLandscapeRepairs.Text = Format$(MainForm.DataSet1.HardCost(0).lRepairs, "Currency")
        TxtLPlantings.Text = Format$(MainForm.DataSet1.HardCost(0).lPlantings, "Currency")
        TxtLPavers.Text = Format$(MainForm.DataSet1.HardCost(0).lPavers, "Currency")
        TxtLWalls.Text = Format$(MainForm.DataSet1.HardCost(0).lRetWalls, "Currency")
        TxtLFeatures.Text = Format$(MainForm.DataSet1.HardCost(0).lFeatures, "Currency")
        ' TxtTotalExcavation shows the stored lTotalExcLandCost column. Like the other totals, it
        ' is read from the row rather than computed from the boxes above.
        TxtTotalExcavation.Text = Format$(MainForm.DataSet1.HardCost(0).lTotalExcLandCost, "Currency")
        TxtFexistFooting.Text = Format$(MainForm.DataSet1.HardCost(0).frExistFooting, "Currency")
        TxtFExistWalls.Text = Format$(MainForm.DataSet1.HardCost(0).frExistingWalls, "Currency")
        TxtFexistSlab.Text = Format$(MainForm.DataSet1.HardCost(0).frExistingSlab, "Currency")
        TxtFCapExistSlab.Text = Format$(MainForm.DataSet1.HardCost(0).frCapExistSlab, "Currency")
        TxtFWaterProof.Text = Format$(MainForm.DataSet1.HardCost(0).frWaterProofExisting, "Currency")
        TxtFSumpPump.Text = Format$(MainForm.DataSet1.HardCost(0).frSumpPump, "Currency")
        TxtFCutOpening.Text = Format$(MainForm.DataSet1.HardCost(0).frCutNewOpenings, "Currency")
        TxtFExistStoopRepair.Text = Format$(MainForm.DataSet1.HardCost(0).frExistStoop, "Currency")
        ' The next boxes read the nf-prefixed columns, which are separate from the fr-prefixed
        ' columns just above, even though both groups cover footings, walls and slabs.
        TxtNewFooting.Text = Format$(MainForm.DataSet1.HardCost(0).nfFootings, "Currency")
        TxtNewWalls.Text = Format$(MainForm.DataSet1.HardCost(0).nfWalls, "Currency")
        TxtNewSlab.Text = Format$(MainForm.DataSet1.HardCost(0).nfSlab, "Currency")
        TxtNewStoop.Text = Format$(MainForm.DataSet1.HardCost(0).nfStoop, "Currency")
        TxtNewSonotube.Text = Format$(MainForm.DataSet1.HardCost(0).nfSonoTubes, "Currency")
        TxtNewTooth.Text = Format$(MainForm.DataSet1.HardCost(0).nfToothIn, "Currency")
        TxtFramingLabor.Text = Format$(MainForm.DataSet1.HardCost(0).framFramingLabor, "Currency")
        TxtFramingLumber.Text = Format$(MainForm.DataSet1.HardCost(0).framLumber, "Currency")
        TxtTrusses.Text = Format$(MainForm.DataSet1.HardCost(0).framTrusses, "Currency")
        TxtSteelBeam.Text = Format$(MainForm.DataSet1.HardCost(0).framSteelBeam, "Currency")
        TxtMiscLumber.Text = Format$(MainForm.DataSet1.HardCost(0).framMiscLumber, "Currency")
        TxtDeckLabor.Text = Format$(MainForm.DataSet1.HardCost(0).framDeckLabor, "Currency")
        TxtDeckLumber.Text = Format$(MainForm.DataSet1.HardCost(0).framDeckMaterial, "Currency")
        TxtReplaceIntStairs.Text = Format$(MainForm.DataSet1.HardCost(0).framInteriorStairs, "Currency")
        TxtReplacementWindows.Text = Format$(MainForm.DataSet1.HardCost(0).windReplaceWindows, "Currency")
        TxtNewWindows.Text = Format$(MainForm.DataSet1.HardCost(0).windNewWindows, "Currency")
        TxtExtDoors.Text = Format$(MainForm.DataSet1.HardCost(0).windExteriorDoors, "Currency")
        TxtGarageDoors.Text = Format$(MainForm.DataSet1.HardCost(0).windGarageDoors, "Currency")
        ' TotalFoundationFraming is another stored total, shown as saved, whatever values the
        ' framing and window boxes above it hold.
        TxtTotalFoundation.Text = Format$(MainForm.DataSet1.HardCost(0).TotalFoundationFraming, "Currency")
        TxtRoofMaterial.Text = Format$(MainForm.DataSet1.HardCost(0).roofRoofMaterial, "Currency")
        TxtRoofLabor.Text = Format$(MainForm.DataSet1.HardCost(0).roofRoofLabor, "Currency")
        TxtRemoveOldRoof.Text = Format$(MainForm.DataSet1.HardCost(0).roofRemoveOldRoofing, "Currency")
        TxtRoofDeckRepairs.Text = Format$(MainForm.DataSet1.HardCost(0).roofRoofDeckRepairs, "Currency")
        TxtRemoveOldGutter.Text = Format$(MainForm.DataSet1.HardCost(0).GutterRemove, "Currency")
        TxtNewGutter.Text = Format$(MainForm.DataSet1.HardCost(0).GutterNew, "Currency")
        TxtSidingMaterial.Text = Format$(MainForm.DataSet1.HardCost(0).sideSidingMaterial, "Currency")
        TxtSidingLabor.Text = Format$(MainForm.DataSet1.HardCost(0).sideSidingLabor, "Currency")
        TxtRemoveOldSiding.Text = Format$(MainForm.DataSet1.HardCost(0).sideRemoveOld, "Currency")
        ' TxtReplaceExistShutters receives the sideRepairsToWalls column, so a change to either
        ' name must keep this pairing in mind.
        TxtReplaceExistShutters.Text = Format$(MainForm.DataSet1.HardCost(0).sideRepairsToWalls, "Currency")
        TxtUnderInsulation.Text = Format$(MainForm.DataSet1.HardCost(0).sideUnderInsulation, "Currency")
        ' TotalRoofSiding is the last value taken from HardCost. Every box after this point
        ' depends on HardCostTwo's first row.
        TxtTotalRoof.Text = Format$(MainForm.DataSet1.HardCost(0).TotalRoofSiding, "Currency")
        ' The remaining fields come from HardCostTwo instead of HardCost.
        TxtWaterMeter.Text = Format$(MainForm.DataSet1.HardCostTwo(0).pWaterMeterReplace, "Currency")
        TxtFixtures.Text = Format$(MainForm.DataSet1.HardCostTwo(0).pFixtures, "Currency")
        TxtWellPump.Text = Format$(MainForm.DataSet1.HardCostTwo(0).pWellPump, "Currency")
        TxtWellTank.Text = Format$(MainForm.DataSet1.HardCostTwo(0).pWellTank, "Currency")
        TxtReplaceDamagedPipes.Text = Format$(MainForm.DataSet1.HardCostTwo(0).pReplaceFrozenPipes, "Currency")
        TxtReplaceDamagedWaste.Text = Format$(MainForm.DataSet1.HardCostTwo(0).pReplaceDamagedWaste, "Currency")
        TxtReplaceGas.Text = Format$(MainForm.DataSet1.HardCostTwo(0).pReplaceGas, "Currency")
        ' Each box is paired with exactly one column and is overwritten on every call. Boxes
        ' edited by hand lose their edits when this method runs again.
        TxtFurnaceReplace.Text = Format$(MainForm.DataSet1.HardCostTwo(0).heatFurnaceReplace, "Currency")
        TxtFurnaceRepair.Text = Format$(MainForm.DataSet1.HardCostTwo(0).heatFurnaceRepair, "Currency")
        TxtBaseBoardReplace.Text = Format$(MainForm.DataSet1.HardCostTwo(0).heatBaseBoardReplace, "Currency")
        TxtNewHeatLines.Text = Format$(MainForm.DataSet1.HardCostTwo(0).heatNewPexLines, "Currency")
        TxtChimneyLiner.Text = Format$(MainForm.DataSet1.HardCostTwo(0).heatChimneyLiner, "Currency")
        TxtChimneyReplace.Text = Format$(MainForm.DataSet1.HardCostTwo(0).heatChimneyReplace, "Currency")
        TxtACrough.Text = Format$(MainForm.DataSet1.HardCostTwo(0).acRoughDuct, "Currency")
        TxtACcomplete.Text = Format$(MainForm.DataSet1.HardCostTwo(0).acCompleteAC, "Currency")
        TxtACChase.Text = Format$(MainForm.DataSet1.HardCostTwo(0).acChaseWork, "Currency")
        TxtEleServiceReplace.Text = Format$(MainForm.DataSet1.HardCostTwo(0).eleReplaceEleService, "Currency")
        TxtElePanelReplace.Text = Format$(MainForm.DataSet1.HardCostTwo(0).eleReplaceElePnl, "Currency")
        TxtRemoveReplaceWiring.Text = Format$(MainForm.DataSet1.HardCostTwo(0).eleNewWiring, "Currency")
        TxtEleFloorHeat.Text = Format$(MainForm.DataSet1.HardCostTwo(0).eleEleFloorHeat, "Currency")
        ' TotalMechanicals is shown as stored, not summed from the plumbing, heating, AC and
        ' electrical boxes above.
        TxtTotalMechanicals.Text = Format$(MainForm.DataSet1.HardCostTwo(0).TotalMechanicals, "Currency")
        TxtInsulationLabor.Text = Format$(MainForm.DataSet1.HardCostTwo(0).iInsulationLabor, "Currency")
        ' TxtInsulationFiberglass shows iInsulationMaterial. The foam and fire caulk boxes that
        ' follow read their own separate columns.
        TxtInsulationFiberglass.Text = Format$(MainForm.DataSet1.HardCostTwo(0).iInsulationMaterial, "Currency")
        TxtInsulationFoam.Text = Format$(MainForm.DataSet1.HardCostTwo(0).iFoam, "Currency")
        TxtFireCaulk.Text = Format$(MainForm.DataSet1.HardCostTwo(0).iFireCaulk, "Currency")
        TxtSheetrockMat.Text = Format$(MainForm.DataSet1.HardCostTwo(0).iSheetrockMaterial, "Currency")
        TxtSheetrockLab.Text = Format$(MainForm.DataSet1.HardCostTwo(0).iSheetrockLabor, "Currency")
        TxtTapeNspackel.Text = Format$(MainForm.DataSet1.HardCostTwo(0).TapeNspackle, "Currency")
        ' TotalInsulationSheetrock is the saved total for this group, not recomputed here from the
        ' boxes above.
        TxtTotalInsulation.Text = Format$(MainForm.DataSet1.HardCostTwo(0).TotalInsulationSheetrock, "Currency")
        ' TxtMouldings shows trimTrimMaterial, and TxtIntDoors on the next line shows
        ' trimTrimDoorMaterial.
        TxtMouldings.Text = Format$(MainForm.DataSet1.HardCostTwo(0).trimTrimMaterial, "Currency")
        TxtIntDoors.Text = Format$(MainForm.DataSet1.HardCostTwo(0).trimTrimDoorMaterial, "Currency")
        TxtWindowExtensions.Text = Format$(MainForm.DataSet1.HardCostTwo(0).trimWindowExtersions, "Currency")
        TxtTrimLabor.Text = Format$(MainForm.DataSet1.HardCostTwo(0).trimTrimLabor, "Currency")
        TxtRailings.Text = Format$(MainForm.DataSet1.HardCostTwo(0).trimRailing, "Currency")
        TxtPaintMat.Text = Format$(MainForm.DataSet1.HardCostTwo(0).paintPaintMaterial, "Currency")
        TxtPaintLabor.Text = Format$(MainForm.DataSet1.HardCostTwo(0).paintPaintLabor, "Currency")
        TxtCaulk.Text = Format$(MainForm.DataSet1.HardCostTwo(0).paintCaulkingMaterial, "Currency")
        TxtExtPaintMat.Text = Format$(MainForm.DataSet1.HardCostTwo(0).paintExteriorMaterial, "Currency")
        TxtExtPaintLab.Text = Format$(MainForm.DataSet1.HardCostTwo(0).paintExterialLabor, "Currency")
        TxtKitCab.Text = Format$(MainForm.DataSet1.HardCostTwo(0).cabKitCabMaterial, "Currency")
        TxtKitTops.Text = Format$(MainForm.DataSet1.HardCostTwo(0).cabKitchenTopMaterial, "Currency")
        TxtBathCab.Text = Format$(MainForm.DataSet1.HardCostTwo(0).cabBathCabMaterial, "Currency")
        TxtBathTops.Text = Format$(MainForm.DataSet1.HardCostTwo(0).cabBathTopMaterial, "Currency")
        TxtMedCab.Text = Format$(MainForm.DataSet1.HardCostTwo(0).cabMedCab, "Currency")
        TxtCabinetLabor.Text = Format$(MainForm.DataSet1.HardCostTwo(0).cabCabinetInstallLabor, "Currency")
        ' TotalTrimCabCost is read from the row like the other totals, so it covers trim and
        ' cabinet work only as far as the saved value does.
        TxtTotalTrim.Text = Format$(MainForm.DataSet1.HardCostTwo(0).TotalTrimCabCost, "Currency")
        TxtCarpeting.Text = Format$(MainForm.DataSet1.HardCostTwo(0).Carpeting, "Currency")
        TxtVinylFloor.Text = Format$(MainForm.DataSet1.HardCostTwo(0).VinylFlooring, "Currency")
        TxtRefinishOakFloor.Text = Format$(MainForm.DataSet1.HardCostTwo(0).OakRefinish, "Currency")
        TxtInstallNewOak.Text = Format$(MainForm.DataSet1.HardCostTwo(0).OakInstalansFinishNew, "Currency")
        TxtCeramicMaterial.Text = Format$(MainForm.DataSet1.HardCostTwo(0).CeramicTileMaterial, "Currency")
        TxtCeramicLab.Text = Format$(MainForm.DataSet1.HardCostTwo(0).CeramicTileLabor, "Currency")
        ' TxtTotalFloorFinish shows the stored TotalCarpetOak column. It is placed after the
        ' ceramic tile boxes but does not add them up.
        TxtTotalFloorFinish.Text = Format$(MainForm.DataSet1.HardCostTwo(0).TotalCarpetOak, "Currency")
        TxtAppRange.Text = Format$(MainForm.DataSet1.HardCostTwo(0).appRange, "Currency")
        TxtAppHood.Text = Format$(MainForm.DataSet1.HardCostTwo(0).appHood, "Currency")
        TxtAppDishWash.Text = Format$(MainForm.DataSet1.HardCostTwo(0).appDishWasher, "Currency")
        TxtAppRefridg.Text = Format$(MainForm.DataSet1.HardCostTwo(0).appRefridgerator, "Currency")
        TxtAppWasher.Text = Format$(MainForm.DataSet1.HardCostTwo(0).appWasher, "Currency")
        TxtAppDrier.Text = Format$(MainForm.DataSet1.HardCostTwo(0).appDrier, "Currency")
        ' TxtClosetSystem reads ClosetSystems from HardCostTwo, grouped here after the appliance
        ' boxes.
        TxtClosetSystem.Text = Format$(MainForm.DataSet1.HardCostTwo(0).ClosetSystems, "Currency")
        TxtServiceMechFinal.Text = Format$(MainForm.DataSet1.HardCostTwo(0).swMechanicFinalizeWork, "Currency")
        TxtServiceMechWarranty.Text = Format$(MainForm.DataSet1.HardCostTwo(0).swWaranteeWork, "Currency")
        TxtServiceWorkMaterial.Text = Format$(MainForm.DataSet1.HardCostTwo(0).swServiceMaterials, "Currency")
        TxtFinalClean.Text = Format$(MainForm.DataSet1.HardCostTwo(0).FinalCleanup, "Currency")
        ' This is the last box filled. The assignments run one after another with no error
        ' handling, so an exception on an earlier column read leaves the form partly updated:
        ' boxes before the failing line show the new project and boxes after it, including this
        ' total, keep their previous values.
        TxtTotalService.Text = Format$(MainForm.DataSet1.HardCostTwo(0).TotalApplianceService, "Currency")

    End Sub

End Class
