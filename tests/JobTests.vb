Imports System.ComponentModel

''' <summary>
''' One test a job of the main window (see the jobs list), each through the real Form1.
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' Checks the state right after start: the catalogue is loaded, the first ten styles fill the
    ''' slots, slot 0 is highlighted, and Main.PT0 is shaded gray as the open tab.
    ''' </summary>
    <Fact>
    Sub StartShowsPopPageOneWithTheFirstStyleHighlighted()
        Using Main = Started()
            Assert.Equal(600, Catalogue(Main).Count)
            Assert.Equal({"SkyPop", "KissDancePop", "BoyBandPop", "CinematicPop", "BritishDancePop",
                          "SongwriterBallad", "UnpluggedBallad", "6-8GuitarBallad", "12-8PopBallad", "EpicDivaBallad"}, Shown(Main))
            ' Each label lblN00 to lblN09 must show the fourth column of the matching row read
            ' through Val, which keeps only a leading number and drops any text after it.
            Assert.Equal(Catalogue(Main).Take(10).Select(Function(Row) CStr(Val(Row(3)))),
                         Enumerable.Range(0, 10).Select(Function(i) Find(Main, "lblN0" & i).Text))
            Assert.Equal(0, Highlighted(Main))
            Assert.Equal({0}, Lit(Main))
            Assert.Equal("P1 P2 P3 P4 P5", Tabs(Main))
            Assert.Equal(Color.Gray.ToArgb(), Shade(Main.PT0).ToArgb())
        End Using
    End Sub

    ''' <summary>
    ''' A category click shows its first ten styles with no slot highlighted, and sets one tab per
    ''' page: five for LB05 and two for PB13.
    ''' </summary>
    <Fact>
    Sub CategoryClickShowsItsFirstTenStylesAndItsPages()
        Using Main = Started()
            Click(Main.LB05)
            Assert.Equal({"Mr.Soul", "SoulShuffle", "SoulSupreme", "DetroitPop", "MotorCity",
                          "SuperGroove", "LovelyShuffle", "SwingSoul", "FranklySoul", "6-8SoulBallad"}, Shown(Main))
            Assert.Equal({"116", "Session", "48"}, {Main.lblN00.Text, Main.lblC05.Text, Main.lblN09.Text})
            Assert.Equal(Color.White.ToArgb(), Shade(Main.PI00).ToArgb())
            Assert.Equal({5}, Lit(Main))
            Assert.Equal("P1 P2 P3 P4 P5", Tabs(Main))
            Assert.Equal(-1, Highlighted(Main))

            Click(Main.PB13)
            Assert.Equal({13}, Lit(Main))
            Assert.Equal("P1 P2", Tabs(Main))
        End Using
    End Sub

    ''' <summary>
    ''' On the last page only the remaining styles appear, nine here, so the tenth slot is left out
    ''' of Shown.
    ''' </summary>
    <Fact>
    Sub TabClickShowsThatPageAndHidesSlotsPastTheLastStyle()
        Using Main = Started()
            Click(Main.LT1)
            Assert.Equal({"SweetPop", "OrchestralPop", "IrishFolkPop", "PopTeenShuffle", "DivaChartPunk",
                          "SoulfulBallad", "PowerPopBallad", "IrishPopBallad", "EpicEuroBallad", "UnpluggedPop"}, Shown(Main))
            Assert.Equal(Color.Gray.ToArgb(), Shade(Main.PT1).ToArgb())
            ' The open tab turns gray, and the tab left behind goes back to the dark shade.
            Assert.Equal(Color.FromArgb(22, 22, 22).ToArgb(), Shade(Main.PT0).ToArgb())

            Click(Main.PT4)
            Assert.Equal({"PopRockShuffle", "90sPopShuffle", "90sDisco", "00sBoyBand", "Live8Beat",
                          "PopEvergreen", "ChilloutCafe", "Chillout1", "Chillout2"}, Shown(Main))
        End Using
    End Sub

    ''' <summary>
    ''' A click on a slot's name label, its panel or its other label picks that slot: lblS03, pan05
    ''' and lblC07 pick slots 3, 5 and 7.
    ''' </summary>
    <Fact>
    Sub PickedStyleIsHighlightedAgainOnlyOnItsOwnPage()
        Using Main = Started()
            Click(Main.lblS03)
            Assert.Equal(3, Highlighted(Main))
            Click(Main.pan05)
            Assert.Equal(5, Highlighted(Main))
            Click(Main.lblC07)
            Assert.Equal(7, Highlighted(Main))

            ' A tab click elsewhere first, then the pick on page P1 of another category.
            Click(Main.PB01)
            Click(Main.PT2)
            Click(Main.PB00)
            Click(Main.lblS03)
            ' Leaving for another category drops the highlight. Coming back to PB00 opens page P1
            ' again, even though PT2 was open before, so slot 3 is lit with the same style as at
            ' start.
            Click(Main.PB01)
            Assert.Equal(-1, Highlighted(Main))
            Click(Main.PB00)
            Assert.Equal(3, Highlighted(Main))
            Assert.Equal("CinematicPop", Main.lblS03.Text)
            ' On another page of the same category the highlight is off.
            Click(Main.PT2)
            Assert.Equal(-1, Highlighted(Main))
        End Using
    End Sub

    <Fact>
    Sub NameSearchLightsTheCategoriesWithHitsAndListsThem()
        Using Main = Started()
            Click(Main.Psearch)
            Assert.True(Main.txtSearch.Visible)

            ' The mixed-case text still finds the polka styles, so the name match ignores case.
            Main.txtSearch.Text = "PoLkA"
            Assert.True(Main.Timer1.Enabled)
            ' Typing only starts Timer1. The search runs when its tick is raised, and the tick
            ' stops the timer.
            Raise(Main.Timer1, "OnTick", EventArgs.Empty)
            Assert.False(Main.Timer1.Enabled)
            Assert.Equal({6, 13, 14, 15}, Lit(Main))
            ' Each hit reads as name, tempo and page-slot, in name order.
            Assert.Equal({"OberkrainerPolka1 104 P1-0", "OberkrainerPolka2 135 P1-1", "OberkrainerPolka3 128 P1-2",
                          "ScottishPolka 178 P2-3", "ZitherPolka 114 P1-3"}, Listed(Main, 14))
            Assert.Equal("R1", Tabs(Main))
            Assert.Equal(Color.Pink.ToArgb(), Shade(Main.PB14).ToArgb())

            Main.txtSearch.Text = "r&b"
            Raise(Main.Timer1, "OnTick", EventArgs.Empty)
            Assert.Equal({5, 15}, Lit(Main))
            ' A label shows a doubled ampersand as a single "&", so names with "R&B" are listed as
            ' "R&&B".
            Assert.Equal({"60sChartR&&B 116 P1-9", "60sPopR&&B 128 P2-4"}, Listed(Main, 15))

            ' Clearing the text stops the timer without a tick and empties every slot.
            Main.txtSearch.Text = ""
            Assert.False(Main.Timer1.Enabled)
            Assert.Empty(Shown(Main))
        End Using
    End Sub

    <Fact>
    Sub TempoSliderListsTheStylesInsideItsRange()
        Using Main = Started()
            ' A tempo text with more after its number is searched by that number, as the slots show it.
            Main.dgrMain.Rows.Add(Split("601,11,TempoTextSwing,110 bpm,4/4, ,P4-3,11,0", ","))
            Click(Main.Ptempo)
            Assert.Equal(Enumerable.Range(0, 16), Lit(Main))
            Assert.Equal(18, Listed(Main, 13).Count)

            ' Positions on pbScale run as (tempo − 40) × Scale pixels, where Scale is the width
            ' over 210. For a width of 420, Scale is 2, so the low knob goes to x 120 for tempo
            ' 100 and the high knob to x 160 for tempo 120.
            Dim Scale As Double = Main.pbScale.Width / 210
            Drag(Main.pbLow, CInt((100 - 40) * Scale) - Main.pbLow.Left)
            Drag(Main.pbHigh, CInt((120 - 40) * Scale) - Main.pbHigh.Left)
            Dim Range = Main.lblMinMax.Text.Split({" - "}, StringSplitOptions.None).Select(Function(t) CInt(t)).ToArray()
            ' Mapping pixels back to a tempo may round down, so each end may read one below its
            ' target.
            Assert.InRange(Range(0), 99, 100)
            Assert.InRange(Range(1), 119, 120)

            Dim Inside = Catalogue(Main).Where(Function(r) Val(r(3)) >= Range(0) And Val(r(3)) <= Range(1)).ToList()
            ' Both ends must match a real row, so the inclusive bounds of the range are actually
            ' tested.
            Assert.Contains(Inside, Function(r) Val(r(3)) = Range(0))
            Assert.Contains(Inside, Function(r) Val(r(3)) = Range(1))
            ' Sorting both sides compares the two sets of entries, whatever order the list uses.
            Assert.Equal(Inside.Select(AddressOf Entry).OrderBy(Function(h) h), AllListed(Main).OrderBy(Function(h) h))
        End Using
    End Sub

    <Fact>
    Sub MeasureButtonListsExactlyThatMeasureAndReopeningRepeatsIt()
        Using Main = Started()
            Click(Main.Pmeasure)
            For Each Choice In {"6/8", "8", "0/0"}
                ' The choice's index in this list picks the button, so "6/8", "8" and "0/0" click
                ' LM4, LM6 and LM8.
                Click(Find(Main, "LM" & Array.IndexOf({"2/4", "3/4", "4/4", "6/4", "6/8", "12/8", "8", "16", "0/0"}, Choice)))
                Assert.Equal(Catalogue(Main).Where(Function(r) r(4) = Choice).Select(AddressOf Entry).OrderBy(Function(h) h), AllListed(Main).OrderBy(Function(h) h))
            Next
            ' These are the categories lit after the last choice, "0/0".
            Assert.Equal({2, 9, 12, 13, 14}, Lit(Main))

            Click(Main.Pmeasure)
            ' A second click on the open icon goes back to pop page one. A third click reopens the
            ' measure view with the last choice's categories lit again.
            Assert.Equal({0}, Lit(Main))
            Click(Main.Pmeasure)
            Assert.Equal({2, 9, 12, 13, 14}, Lit(Main))
        End Using
    End Sub

    <Fact>
    Sub HitClickShowsItsCategoryAndPageWithTheHitHighlighted()
        Using Main = Started()
            Click(Main.Psearch)
            Main.txtSearch.Text = "polka"
            Raise(Main.Timer1, "OnTick", EventArgs.Empty)
            ' Called only for its effect on the form; its result is not checked.
            Listed(Main, 14)
            Click(Main.PT0)
            ' The fourth hit on the first page is "ScottishPolka 178 P2-3", so the click must open
            ' category 14 on its second tab, PT1, with slot 3 lit.
            Click(Main.lblS03)

            Assert.False(Main.txtSearch.Visible)
            Assert.Equal({14}, Lit(Main))
            Assert.Equal("P1 P2 P3 P4", Tabs(Main))
            Assert.Equal(Color.Gray.ToArgb(), Shade(Main.PT1).ToArgb())
            Assert.Equal(3, Highlighted(Main))
            Assert.Equal("ScottishPolka", Main.lblS03.Text)
            Assert.Equal(10, Shown(Main).Count)
        End Using
    End Sub

    <Fact>
    Sub SecondClickOnTheOpenSearchIconReturnsToPopPageOne()
        Using Main = Started()
            For Each Icon In {Main.Psearch, Main.Ptempo, Main.Pmeasure}
                Click(Icon)
                ' On a one-line If, both statements after Then, the one before the colon and the
                ' one after it, run only for the search icon.
                If Icon Is Main.Psearch Then Main.txtSearch.Text = "ballad" : Raise(Main.Timer1, "OnTick", EventArgs.Empty)
                If Icon Is Main.Pmeasure Then Click(Main.PM2)
                Listed(Main, 5)
                ' A second click on the same icon closes its view, whatever list is open.
                Click(Icon)

                Assert.Equal("SkyPop", Shown(Main)(0))
                Assert.Equal({0}, Lit(Main))
                Assert.Equal("P1 P2 P3 P4 P5", Tabs(Main))
                Click(Main.PT1)
                Assert.Equal("SweetPop", Shown(Main)(0))
                Assert.Equal(10, Shown(Main).Count)
                Click(Main.LB04)
                Assert.Equal({4}, Lit(Main))
                ' Returning to PB00 lets the next icon start from the pop category.
                Click(Main.PB00)
            Next
        End Using
    End Sub

    <Fact>
    Sub GlobeHandsOnAnAddressOnlyForLeftRightAndDoubleClick()
        ' Mono cannot hand an address to a browser and raises Win32Exception when it is asked to.
        Using Main = Started()
            Assert.Throws(Of Win32Exception)(Sub() Mouse(Main.pbInternet, "OnMouseDown", MouseButtons.Left, 0))
            Assert.Throws(Of Win32Exception)(Sub() Mouse(Main.pbInternet, "OnMouseDown", MouseButtons.Right, 0))
            Assert.Throws(Of Win32Exception)(Sub() Raise(Main.pbInternet, "OnDoubleClick", EventArgs.Empty))
            ' The middle button hands nothing on, so no exception is raised.
            Mouse(Main.pbInternet, "OnMouseDown", MouseButtons.Middle, 0)
        End Using
    End Sub

    <Fact>
    Sub ResizingScalesControlsAndFontsAndKeepsTheProportions()
        Using Main = Started()
            Dim First = Main.ClientSize
            Dim Slot = Main.pan03.Bounds
            Dim Size = Main.lblS00.Font.Size

            ' Integer division makes the new size 3/2 of the first. The Resizer turns each scaled
            ' Single back into whole pixels, so bounds may be off by one.
            Main.ClientSize = New Size(First.Width * 3 \ 2, First.Height * 3 \ 2)
            Assert.InRange(Main.pan03.Left, Slot.Left * 3 \ 2 - 1, Slot.Left * 3 \ 2 + 1)
            Assert.InRange(Main.pan03.Height, Slot.Height * 3 \ 2 - 1, Slot.Height * 3 \ 2 + 1)
            ' Fonts scale by the height ratio only, which is 1.5 here.
            Assert.InRange(Main.lblS00.Font.Size, Size * 1.45, Size * 1.55)
            Click(Main.PB01)
            ' A category change must keep the scaled font on a slot label.
            Assert.InRange(Main.lblS09.Font.Size, Size * 1.4, Size * 1.6)

            Main.ClientSize = First
            ' The Resizer scales from the bounds and fonts it recorded once, not from the current
            ' ones, so a ratio of 1 restores them exactly.
            Assert.Equal(Slot, Main.pan03.Bounds)
            Assert.Equal(Size, Main.lblS00.Font.Size)

            Raise(Main, "OnResizeBegin", EventArgs.Empty)
            Main.Width += 100
            Raise(Main, "OnResizeEnd", EventArgs.Empty)
            ' After a width drag the height follows at 0.674 of the width. After the height drag
            ' below, the width follows at 1.4837, about 1 / 0.674, so both drags keep the same
            ' proportion within a pixel.
            Assert.InRange(Main.Height, Main.Width * 0.674 - 1, Main.Width * 0.674 + 1)
            Raise(Main, "OnResizeBegin", EventArgs.Empty)
            Main.Height += 60
            Raise(Main, "OnResizeEnd", EventArgs.Empty)
            Assert.InRange(Main.Width, Main.Height * 1.4837 - 1, Main.Height * 1.4837 + 1)
        End Using
    End Sub

End Class
