''' <summary>
''' One test a job of the main window (see the jobs list), each through the real Form1.
''' </summary>
Public Class JobTests

    <Fact>
    Sub StartShowsPopPageOneWithTheFirstStyleHighlighted()
        Using Main = Started()
            Assert.Equal(600, Catalogue(Main).Count)
            Assert.Equal({"SkyPop", "KissDancePop", "BoyBandPop", "CinematicPop", "BritishDancePop",
                          "SongwriterBallad", "UnpluggedBallad", "6-8GuitarBallad", "12-8PopBallad", "EpicDivaBallad"}, Shown(Main))
            Assert.Equal(0, Highlighted(Main))
            Assert.Equal({0}, Lit(Main))
            Assert.Equal("P1 P2 P3 P4 P5", Tabs(Main))
            Assert.Equal(Color.Gray.ToArgb(), Shade(Main.PT0).ToArgb())
        End Using
    End Sub

End Class
