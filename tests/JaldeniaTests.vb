' The client screens' data in dsJALDENIA.
Public Class JaldeniaTests

    <Fact>
    Public Sub ScheduleRowsRaiseTypedEventsAndSurviveXml()
        Dim ds As New dsJALDENIA()
        Dim events As New List(Of String)
        ' The typed RowChanged events hand over typed rows, so e.Row.Vendor needs no cast. One
        ' event fires per Add, in the order the rows are added.
        AddHandler ds.Schedule.ScheduleRowChanged, Sub(sender, e) events.Add(e.Action.ToString() & " " & e.Row.Vendor)
        AddHandler ds.DetailMaps.DetailMapsRowChanged, Sub(sender, e) events.Add(e.Action.ToString() & " " & e.Row.CatSubcat)

        ' The arguments are Vendor, then GmtOffset, then one flag per weekday from Monday, then an
        ' open and a close time per day. So Monday is True at 800 to 1700, Wednesday is 900 to
        ' 1800 and Friday is 730 to 1630, as the asserts below confirm.
        Dim row As dsJALDENIA.ScheduleRow = ds.Schedule.AddScheduleRow(1, 500L, -5, True, False, True, False, True, False, False, 800S, 1700S, 0S, 0S, 900S, 1800S, 0S, 0S, 730S, 1630S, 0S, 0S, 0S, 0S)
        ds.DetailMaps.AddDetailMapsRow("19-4", 3)

        Assert.Equal({"Add 500", "Add 19-4"}, events)
        Assert.True(row.Monday)
        Assert.False(row.Tuesday)
        Assert.True(row.Friday)
        Assert.Equal(800S, row.MondayOpen)
        Assert.Equal(1800S, row.WednesdayClose)
        Assert.Equal(1630S, row.FridayClose)
        Assert.Equal(-5, row.GmtOffset)

        Dim xml As New StringWriter()
        ' WriteSchema puts the schema into the XML, so the new dataset reads the times back as
        ' Short and the flags as Boolean.
        ds.WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim back As New dsJALDENIA()
        back.ReadXml(New StringReader(xml.ToString()))
        Dim copy As dsJALDENIA.ScheduleRow = back.Schedule(0)
        Assert.Equal(1630S, copy.FridayClose)
        Assert.True(copy.Wednesday)
    End Sub

    <Fact>
    Public Sub ScreenTablesKeepTheirDefaultsKeysAndNulls()
        Dim ds As New dsJALDENIA()
        Dim born As New Date(1990, 5, 6)
        Dim person As dsJALDENIA.FamilySearchRow = ds.FamilySearch.AddFamilySearchRow(11, 22, "Bo Lee", "Ann Lee", born, born.AddYears(-30), "05/06/1990", "05/06/1960")
        ' These rows are added with nothing set, so they keep their column defaults. Qty is 0,
        ' Family is null and every DetailDisplay spot is the text "0.00".
        Dim detail As dsJALDENIA.InteractionDetailsRow = ds.InteractionDetails.NewInteractionDetailsRow()
        ds.InteractionDetails.AddInteractionDetailsRow(detail)
        Dim display As dsJALDENIA.DetailDisplayRow = ds.DetailDisplay.NewDetailDisplayRow()
        ds.DetailDisplay.AddDetailDisplayRow(display)
        ds.DetailMaps.AddDetailMapsRow("19-4", 3)
        Dim cat As dsJALDENIA.CatSubcatRow = ds.CatSubcat.AddCatSubcatRow(19, 4, "Cereal", "Hot")
        Dim card As dsJALDENIA.ReplacementDetailRow = ds.ReplacementDetail.AddReplacementDetailRow("y", "n", "n", "n", "P1", 1)

        Assert.Equal({11L, 22L}, {person.ParticipantID, person.FamilyID})
        Assert.Equal({"Bo Lee", "Ann Lee", "05/06/1990", "05/06/1960"}, {person.ParticipantName, person.HeadOfHouseholdName, person.pDOB, person.hDOB})
        Assert.Equal({born, born.AddYears(-30)}, {person.PartDOB, person.HoHDOB})
        ' Once ParticipantID is set to null, its typed getter throws rather than returning 0.
        person.SetParticipantIDNull()
        Assert.True(person.IsParticipantIDNull())
        Assert.Throws(Of StrongTypingException)(Function() person.ParticipantID)
        Assert.Equal(0D, detail.Qty)
        Assert.True(detail.IsFamilyNull())
        Assert.Equal("0.00", display.Spot1)
        Assert.Equal("0.00", display.Spot20)
        Assert.Equal(3, ds.DetailMaps.FindByCatSubcat("19-4").Spot)
        ' DetailMaps is keyed on the CatSubcat text alone, so "19-4" cannot be added twice even
        ' with a different Spot.
        Assert.Throws(Of ConstraintException)(Sub() ds.DetailMaps.AddDetailMapsRow("19-4", 5))
        Assert.Same(cat, ds.CatSubcat.FindByCatSubCat(19, 4))
        Assert.Same(card, ds.ReplacementDetail.FindByPAN("P1"))
        Assert.Null(ds.ReplacementDetail.FindByPAN("P2"))
    End Sub

End Class
