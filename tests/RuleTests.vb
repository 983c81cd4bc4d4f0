''' <summary>
''' The rules that the jobs rest on: the catalogue's layout, the page tabs, the result pages and
''' the tempo handles.
''' </summary>
Public Class RuleTests

    <Fact>
    Sub CatalogueRowsAreNumberedInOrderWithContiguousCategoriesPlacesAndIcons()
        ' Started shows a live Form1, and Using disposes it when the test ends.
        Using Main = Started()
            Dim Rows = Catalogue(Main)
            ' Index is the row's position within its category and restarts at 0 whenever column 1
            ' changes.
            Dim Index As Integer = 0
            For n = 0 To Rows.Count - 1
                Assert.Equal(n + 1, CInt(Rows(n)(0)))
                If n > 0 AndAlso Rows(n)(1) <> Rows(n - 1)(1) Then
                    ' A category change must step up by exactly one, so categories run contiguous
                    ' and ascending.
                    Assert.Equal(CInt(Rows(n - 1)(1)) + 1, CInt(Rows(n)(1)))
                    Index = 0
                End If
                ' Ten slots per page: Index 13 gives "P2-3", page 2, slot 3.
                Assert.Equal("P" & (Index \ 10 + 1) & "-" & (Index Mod 10), Rows(n)(6))
                Assert.InRange(CInt(Rows(n)(7)), 0, Main.imlIcons.Images.Count - 1)
                Index += 1
            Next
            ' The last row sits in category 15.
            Assert.Equal("15", Rows.Last()(1))
        End Using
    End Sub

    <Fact>
    Sub EachCategoryShowsOneTabForEveryTenStyles()
        Using Main = Started()
            Dim Rows = Catalogue(Main)
            For Category = 0 To 15
                ' Category 13, the only one with two pages, leaves other tabs than the one clicked next.
                Click(If(Category = 13, Main.PB00, Main.PB13))
                Click(Find(Main, "PB" & Category.ToString("00")))
                Dim Name = Category.ToString()
                Dim Count = Rows.Where(Function(r) r(1) = Name).Count()
                ' Tabs joins the visible captions with spaces, so the split counts visible tabs.
                Dim Pages = Tabs(Main).Split(" "c).Length
                ' Pages round up: 23 styles give (23+9)\10 = 3 tabs.
                Assert.Equal((Count + 9) \ 10, Pages)
                Click(Find(Main, "PT" & (Pages - 1)))
                ' The last tab holds the remainder: 23 styles leave 23-20 = 3 visible slots, while
                ' 20 styles leave 10.
                Assert.Equal(Count - 10 * (Pages - 1), Shown(Main).Count)
            Next
        End Using
    End Sub

    <Fact>
    Sub ResultTabsShowOnlyTheHits()
        Using Main = Started()
            Click(Main.Psearch)
            ' Each entry reads "text category hits": "dance 4 9" expects 9 hits in category 4.
            For Each Search In {"dance 4 9", "ballad 0 19", "po 0 29", "s 5 39", "polka 0 0"}
                Dim Part = Search.Split(" "c)
                Main.txtSearch.Text = Part(0)
                ' Ticking Timer1 applies the typed text.
                Raise(Main.Timer1, "OnTick", EventArgs.Empty)
                Dim Hits = Listed(Main, CInt(Part(1)))
                Assert.Equal(CInt(Part(2)), Hits.Count)
                Assert.All(Hits, Sub(h) Assert.Contains(Part(0).ToUpper(), h.ToUpper()))
                ' RemoveEmptyEntries makes zero hits count as zero tabs, since Tabs then returns
                ' an empty string.
                Assert.Equal((CInt(Part(2)) + 9) \ 10, Tabs(Main).Split({" "c}, StringSplitOptions.RemoveEmptyEntries).Length)
            Next

            ' The tempo slider first lists every style: 49 in Pop.
            Click(Main.Ptempo)
            Assert.Equal(49, Listed(Main, 0).Count)
            Assert.Equal("R1 R2 R3 R4 R5", Tabs(Main))
        End Using
    End Sub

    <Fact>
    Sub TempoHandlesPushEachOtherAndStayOnTheScale()
        Using Main = Started()
            Click(Main.Ptempo)
            ' The high handle ends 40 pixels right of the low one, so the next 80-pixel drag
            ' pushes it along.
            Drag(Main.pbHigh, Main.pbLow.Left + 40 - Main.pbHigh.Left)
            Drag(Main.pbLow, 80)
            Assert.Equal(Main.pbLow.Left, Main.pbHigh.Left)
            Dim Range = Main.lblMinMax.Text.Split({" - "}, StringSplitOptions.None)
            Assert.Equal(Range(0), Range(1))
            Drag(Main.pbHigh, -40)
            Assert.Equal(Main.pbHigh.Left, Main.pbLow.Left)

            Dim Before = Main.pbLow.Left
            Drag(Main.pbLow, -Before)
            Assert.Equal(Before, Main.pbLow.Left)
        End Using
    End Sub

End Class
