' The typed tables, their keys, defaults, relations and nullable columns.
Public Class DataSetTests

    ''' <summary>
    ''' One fixed date for every date argument lets composite-key lookups that include a date match
    ''' exactly.
    ''' </summary>
    Private Shared ReadOnly day As New Date(2024, 3, 1)

    <Fact>
    Public Sub CrisTablesTakeTypedRowsAndCatSubcatIsKeyedOnCatAndSubcat()
        Dim ds As New dsCRIS()
        ds.CardInteraction.AddCardInteractionRow(1, "P1", day, 2, "Clinic", 3, "user", 4)
        ds.Issuance.AddIssuanceRow(1, "P1", day, day, day.AddMonths(1), "U1", 4)
        ds.IssuanceDetail.AddIssuanceDetailRow(1, "P1", day, day, 19, 4, 1.5D)
        ds.Family.AddFamilyRow(1, "Ann", "Lee", "M", day)
        ds.Participant.AddParticipantRow(1, 2, "Bo", "Lee", "", day, day, day)
        ds.HotCardEx.AddHotCardExRow("P1", day, 5, day, day)
        ds.HotCard.AddHotCardRow("P1", day, 5, True)
        ds.ReplacementBenefits.AddReplacementBenefitsRow("P1", day, 19, 4, 2.5D, 1)
        ds.HotcardsOut.AddHotcardsOutRow("P1", day, day, day, 5, False)
        ds.HotcardReason.AddHotcardReasonRow(5, "Lost", True, True)
        ds.CatSubcat.AddCatSubcatRow(19, 4, "Cereal", "Hot", "oz")

        ' Every table in dsCRIS must hold exactly one row. A table with no Add call above would
        ' still be empty and fail this check.
        Assert.All(ds.Tables.Cast(Of DataTable)(), Sub(t) Assert.Equal(1, t.Rows.Count))
        Assert.Equal(1.5D, ds.IssuanceDetail(0).Quantity)
        Assert.Equal("Bo", ds.Participant(0).FirstName)
        Assert.Equal(2.5D, ds.ReplacementBenefits(0).Qty)
        Assert.Equal("Lost", ds.HotcardReason(0).Description)
        ' The key is ordered: (19, 4) finds the row but (4, 19) does not, and a second (19, 4) row
        ' throws even though its subcategory text differs.
        Assert.Equal("Hot", ds.CatSubcat.FindByCatSubcat(19, 4).SubcatDesc)
        Assert.Null(ds.CatSubcat.FindByCatSubcat(4, 19))
        Assert.Throws(Of ConstraintException)(Sub() ds.CatSubcat.AddCatSubcatRow(19, 4, "Cereal", "Cold", "oz"))
    End Sub

    <Fact>
    Public Sub NewScheduledTaskGetsDefaultsAndIsFoundByName()
        Dim ds As New dsTasks()
        ' The row starts with its column defaults. Only TaskName and Enabled are set, so LastExec
        ' and Daily keep their defaults, 1 January 1990 and False.
        Dim row As dsTasks.ScheduleTasksRow = ds.ScheduleTasks.NewScheduleTasksRow()
        row.TaskName = "Nightly"
        row.Enabled = True
        ds.ScheduleTasks.AddScheduleTasksRow(row)

        Dim found As dsTasks.ScheduleTasksRow = ds.ScheduleTasks.FindByTaskName("Nightly")
        ' Find returns the very row object that was added, not a copy.
        Assert.Same(row, found)
        Assert.Equal(New Date(1990, 1, 1), found.LastExec)
        Assert.False(found.Daily)
        Assert.Null(ds.ScheduleTasks.FindByTaskName("Weekly"))
    End Sub

    <Fact>
    Public Sub TaskNameIsRequiredAndUnique()
        Dim ds As New dsTasks()
        ds.ScheduleTasks.AddScheduleTasksRow("Nightly", "Nightly run", day, day, True, 60, True, True, True, True, True, True, True, day, True)
        ' Repeating the TaskName "Nightly" breaks uniqueness, and a row with no TaskName fails on
        ' add with NoNullAllowedException, so the key column takes neither duplicates nor null.
        Assert.Throws(Of ConstraintException)(Sub() ds.ScheduleTasks.AddScheduleTasksRow("Nightly", "Again", day, day, True, 5, False, False, False, False, False, False, False, day, False))

        Dim unnamed As dsTasks.ScheduleTasksRow = ds.ScheduleTasks.NewScheduleTasksRow()
        unnamed.Enabled = True
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.ScheduleTasks.AddScheduleTasksRow(unnamed))
    End Sub

    <Fact>
    Public Sub ClaimFileLeadsToItsTripsAndClaimsToTheirError()
        Dim ds As New dsClaims()
        ' Two ClaimFile rows share the name F1 and differ only in the second key part (7 and 8),
        ' so the key is that pair.
        Dim file As dsClaims.ClaimFileRow = ds.ClaimFile.AddClaimFileRow("F1", 7, "in", "N", day, day, day, day, "", day, "", day, "", day, "2", 1, 1, 1, 1, day, day, "", "")
        ds.ClaimFile.AddClaimFileRow("F1", 8, "in", "N", day, day, day, day, "", day, "", day, "", day, "2", 1, 1, 1, 1, day, day, "", "")
        Dim trip As dsClaims.TripThruLaneRow = ds.TripThruLane.AddTripThruLaneRow("F1", 7, 1, 1, "0200", "P1", "00", 9.5D, 1, day, day, "", 1, "T", "A", "Shop", 2D, "I", day, 0D, "", "E1")
        Dim otherTrip As dsClaims.TripThruLaneRow = ds.TripThruLane.AddTripThruLaneRow("F1", 8, 1, 1, "0200", "P2", "00", 1D, 2, day, day, "", 1, "T", "A", "Shop", 1D, "I", day, 0D, "", "")
        ' The error row is passed as the parent argument to AddClaimRow, which links the claim to
        ' ErrorId E1.
        Dim err As dsClaims.s_ErrorRow = ds.s_Error.Adds_ErrorRow("E1", "Bad UPC", True, False, False, False, False, False)
        Dim claim As dsClaims.ClaimRow = ds.Claim.AddClaimRow("F1", 7, 1, 19, 4, "0001", 1, 0, 1D, 1D, 1D, 4.5D, 1D, 4.5D, err)
        ' Passing Nothing as the parent leaves this claim without an error row.
        ds.Claim.AddClaimRow("F1", 8, 1, 19, 4, "0001", 1, 0, 1D, 1D, 1D, 1D, 1D, 1D, Nothing)

        Assert.Same(file, ds.ClaimFile.FindByClaimFileNameCardAcceptorID("F1", 7))
        Assert.Same(trip, ds.TripThruLane.FindByClaimFileNameCardAcceptorIDTripSeqID("F1", 7, 1))
        Assert.Same(claim, ds.Claim.FindByClaimFileNameCardAcceptorIDRecordSeqAddendaSeq("F1", 7, 1, 0))
        Assert.Same(err, ds.s_Error.FindByErrorId("E1"))
        ' Child lookups follow relations over the shared key columns. File F1/7 yields only trip
        ' F1/7 and never the F1/8 trip, and that trip in turn yields only its own claim.
        Assert.Equal({trip}, file.GetTripThruLaneRows())
        Assert.Equal({claim}, trip.GetClaimRows())
        Assert.Same(file, trip.ClaimFileRowParent)
        Assert.Same(trip, claim.TripThruLaneRowParent)
        Assert.Same(err, claim.s_ErrorRow)
        Assert.Equal({claim}, err.GetClaimRows())
        ' Single requires exactly one claim under the other trip, and that claim's error parent is
        ' Nothing.
        Assert.Null(otherTrip.GetClaimRows().Single().s_ErrorRow)
    End Sub

    <Fact>
    Public Sub HotCardTablesAreFoundByTheirCompositeKeys()
        Dim ds As New dsHot()
        ' Each dsHot table is keyed on PAN plus a date; ReplacementBenefits also adds two numeric
        ' parts to its key.
        Dim history As dsHot.HotCardHistoryRow = ds.HotCardHistory.AddHotCardHistoryRow("P1", day, day, day, 2, 1, 9, "user")
        Dim hot As dsHot.HotcardsRow = ds.Hotcards.AddHotcardsRow("P1", day, day, day, 2, True)
        Dim request As dsHot.ReplacementRequestRow = ds.ReplacementRequest.AddReplacementRequestRow("P1", day, day, day, 2, day, 3, "P2", 9, 4)
        Dim benefit As dsHot.ReplacementBenefitsRow = ds.ReplacementBenefits.AddReplacementBenefitsRow("P1", day, 19, 4, 2D, 4)

        Assert.Same(history, ds.HotCardHistory.FindByPANPostDt("P1", day))
        Assert.Same(hot, ds.Hotcards.FindByPANPostDate("P1", day))
        Assert.Same(request, ds.ReplacementRequest.FindByoldPANFirstDateToSpend("P1", day))
        Assert.Same(benefit, ds.ReplacementBenefits.FindByoldPANFirstDateToSpendCatSubCat("P1", day, 19, 4))
        ' Changing only the last key part finds nothing. Re-adding the same four-part key throws
        ' even though the quantity differs.
        Assert.Null(ds.ReplacementBenefits.FindByoldPANFirstDateToSpendCatSubCat("P1", day, 19, 5))
        Assert.Throws(Of ConstraintException)(Sub() ds.ReplacementBenefits.AddReplacementBenefitsRow("P1", day, 19, 4, 1D, 4))
    End Sub

    <Fact>
    Public Sub NteTablesAreFoundByTheirKeys()
        Dim ds As New dsNTE()
        ' NteCalculation is keyed on the two numbers alone, while NteCalculationUPC puts the UPC
        ' in front of them.
        Dim calculation As dsNTE.NteCalculationRow = ds.NteCalculation.AddNteCalculationRow(19, 4, "Hot", 3, 1D, 0.1D, 0.1D, 1.1D, 1.2D)
        Dim upc As dsNTE.NteCalculationUPCRow = ds.NteCalculationUPC.AddNteCalculationUPCRow("0001", 19, 4, "Hot", 3, 1D, 0.1D, 0.1D, 1.1D, 1.2D)
        ds.NteDisplay.AddNteDisplayRow("Hot", 3, "1.00", "1.10", "1.20", "2.00", 1, "0.50")
        Dim nte As dsNTE.NTEsRow = ds.NTEs.AddNTEsRow(1, "0001", 19, 4, 2D, 3D, False)

        Assert.Same(calculation, ds.NteCalculation.FindByCatSubCat(19, 4))
        Assert.Same(upc, ds.NteCalculationUPC.FindByUPCCatSubCat("0001", 19, 4))
        Assert.Same(nte, ds.NTEs.FindByPeerGroupUPC(1, "0001"))
        ' The same UPC under peer group 2 is a different key, so nothing is found.
        Assert.Null(ds.NTEs.FindByPeerGroupUPC(2, "0001"))
        ' NteDisplay stores its figures as text, so "0.50" is compared as a string.
        Assert.Equal("0.50", ds.NteDisplay(0).Min)
        Assert.Equal(1.2D, calculation.AvgPlus2)
    End Sub

    <Fact>
    Public Sub SettlementCatSubcatLeadsToItsUpcs()
        Dim ds As New dsSettle()
        ds.Hotcards.AddHotcardsRow("P1", day, day, day, "Lost")
        Dim hot As dsSettle.CatSubcatRow = ds.CatSubcat.AddCatSubcatRow(19, 4, "Cereal", "Hot")
        Dim cold As dsSettle.CatSubcatRow = ds.CatSubcat.AddCatSubcatRow(19, 5, "Cereal", "Cold")
        ' The UPC row carries 19 and 4, the same pair as the hot CatSubcat row. That shared pair
        ' is what links the two rows.
        Dim upc As dsSettle.UPCRow = ds.UPC.AddUPCRow("0001", 19, 4, "Oats", "oz", 1, 16, "Oats", 1, day, day, False, False, "Cereal", "Hot", True, False, 4)

        Assert.Same(hot, ds.CatSubcat.FindByCatSubCat(19, 4))
        Assert.Same(upc, ds.UPC.FindByUPCCatSubCat("0001", 19, 4))
        Assert.Equal({upc}, hot.GetUPCRows())
        ' The cold row (19, 5) differs only in its second number and has no UPCs, so the relation
        ' matches on both columns.
        Assert.Empty(cold.GetUPCRows())
        Assert.Same(hot, upc.CatSubcatRowParent)
        ' In this dataset Hotcards.ReasonID holds text.
        Assert.Equal("Lost", ds.Hotcards(0).ReasonID)
    End Sub

    <Fact>
    Public Sub CatalogueTablesAreFoundByTheirKeys()
        Dim ds As New dsUpcCatSubcat()
        Dim cat As dsUpcCatSubcat.CatRow = ds.Cat.AddCatRow(19, "oz", "Cereal", day, day, True)
        Dim subCat As dsUpcCatSubcat.SubCatRow = ds.SubCat.AddSubCatRow(19, 4, "oz", "Hot", day, day, True)
        ' The UPC key includes StartDate, so the same UPC, category and subcategory with a later
        ' start date is a separate key.
        Dim upc As dsUpcCatSubcat.UPCRow = ds.UPC.AddUPCRow("0001", 19, 4, "Oats", "oz", 1D, 16D, "Oats", 1D, day, day, False, False, True, False, 4S)
        ds.r_UOM.Addr_UOMRow("oz", True)
        ds.NTE.AddNTERow(1S, "0001", day, 2D, day)

        Assert.Same(cat, ds.Cat.FindByCat(19))
        Assert.Same(subCat, ds.SubCat.FindByCatSubcat(19, 4))
        Assert.Same(upc, ds.UPC.FindByUPCCatSubCatStartDate("0001", 19, 4, day))
        ' A lookup dated one day after the stored StartDate returns Nothing.
        Assert.Null(ds.UPC.FindByUPCCatSubCatStartDate("0001", 19, 4, day.AddDays(1)))
        Assert.Equal(2D, ds.NTE(0).NteUPC)
    End Sub

    <Fact>
    Public Sub VendorAndAddressRowsAreTypedAndNullColumnsThrow()
        Dim vendors As New dsVendor()
        vendors.VendorBanking.AddVendorBankingRow(1, "r", "a")
        vendors.VendorContact.AddVendorContactRow(1, 2, "555", "Owner")
        Dim vendor As dsVendor.VendorRow = vendors.Vendor.AddVendorRow(1, "Shop", 2, "W1", 3, 4, "Corp", 5, 1)
        vendors.VendorStatus.AddVendorStatusRow(1, 1, 1S, day, day)
        vendors.VendorImport.AddVendorImportRow(1, "Shop", 1S, day, day, "r", "a", "1 Main", "", "Town", "ST", "12345", "Al", "Bo", "Owner", "555", 2S)
        Dim addresses As New dsAddress()
        Dim address As dsAddress.AddressRow = addresses.Address.AddAddressRow(1, "1 Main", 2, "12345")
        addresses.r_City.Addr_CityRow(2, "Town", "ST")
        addresses.r_County.Addr_CountyRow("C1", "County", "ST")
        addresses.r_State.Addr_StateRow("ST", "State")
        addresses.r_Zipcode.Addr_ZipcodeRow("12345", 2, "C1", True)
        addresses.FullAddress.AddFullAddressRow(1, "1 Main", "12345", "Town", "ST", "C1")

        ' Every table in both datasets must hold exactly one row, which means each of their tables
        ' has an Add call above.
        Assert.All(vendors.Tables.Cast(Of DataTable)().Concat(addresses.Tables.Cast(Of DataTable)()), Sub(t) Assert.Equal(1, t.Rows.Count))
        Assert.Equal("Corp", vendor.CorporateName)
        Assert.Equal("Town", addresses.FullAddress(0).City)
        Assert.False(vendor.IsCorporateNameNull())
        ' SetXxxNull stores DBNull. After that, IsXxxNull returns True and the typed getter throws
        ' StrongTypingException instead of returning a value, so callers must test IsXxxNull
        ' first.
        vendor.SetCorporateNameNull()
        address.SetZipNull()
        Assert.True(vendor.IsCorporateNameNull())
        Assert.True(address.IsZipNull())
        Assert.Throws(Of StrongTypingException)(Function() vendor.CorporateName)
        Assert.Throws(Of StrongTypingException)(Function() address.Zip)
    End Sub

End Class
