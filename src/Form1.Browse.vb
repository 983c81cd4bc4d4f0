' Runs the browse and search screens of a form that lists entries by category: sixteen category
' buttons, up to five tabs, and ten display slots, each slot a panel with style, tempo, comment,
' location and icon controls. Form1_Load gathers the designer controls into parallel arrays
' indexed by button, tab or slot, creates one grid per category and fills dgrMain. In browse mode
' a category click finds the category's first row j in dgrMain (sorted by Number), and a tab click
' shows rows j + tab*10 onward. While the search box, tempo panel or measure panel is visible,
' both handlers instead page through the category's own grid Data(Cat). Psearch toggles search
' and, on closing it, resets the shared Cat, Tappie, j and RemPos state; the resize handlers hold
' the window to a fixed width-to-height ratio.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim rs As New Resizer
    Dim gr As New Gritter

    ''' <summary>
    ''' Knop and Klab pair each category button with the label drawn on it, indexed 0 to 15 by
    ''' category; the click handlers read the index back from the sender's Tag.
    ''' </summary>
    Dim Knop(15) As PictureBox
    Dim Klab(15) As Label
    ''' <summary>
    ''' Remem(i) set means category i is drawn as having results in result mode; Psearch_Click
    ''' clears all sixteen flags before running a new search.
    ''' </summary>
    Dim Remem(15) As Boolean
    ''' <summary>
    ''' RemPos(0) is compared with Cat and RemPos(1) with Tappie, and RemPos(2) is passed to Lighter
    ''' when both match. Being a String array, it relies on VB's implicit conversion in those
    ''' comparisons.
    ''' </summary>
    Dim RemPos(3) As String
    Dim Icnn(9) As PictureBox
    Dim Tapp(5) As PictureBox
    Dim Tlab(5) As Label
    Dim Maat(9) As PictureBox
    Dim Mlab(9) As Label
    Dim Styl(9) As Label
    Dim Vlak(10) As Panel
    ''' <summary>
    ''' Styl, Noot, Cmnt, Locn and Icnn are filled per slot index 0 to 9, and Vlak(index) is the
    ''' panel that shows or hides that slot.
    ''' </summary>
    Dim Noot(9) As Label
    Dim Cmnt(9) As Label
    Dim Locn(9) As Label
    Dim pcNt(9) As PictureBox

    ''' <summary>
    ''' Data(Cat) is the grid read in result mode; its rows are paged ten per tab, and its
    ''' Rows.Count includes the grid's trailing new row.
    ''' </summary>
    Dim Data(15) As DataGridView

    Dim TempoMin As Integer = 45
    Dim tempoMax As Integer = 237
    ''' <summary>
    ''' Cat is the selected category and lastCat the previously highlighted one, so a click can
    ''' switch that button back to the unselected look.
    ''' </summary>
    Dim Cat As Integer = 0
    Dim lastCat As Integer = 0
    ''' <summary>
    ''' j is the dgrMain row where the current category starts; PT0_Click offsets from it, so it
    ''' must be set by a category click or by Psearch before tabs are used.
    ''' </summary>
    Dim j As Integer = 0
    Dim i As Integer = 0
    Dim Matty As Integer = 8
    ''' <summary>
    ''' Tappie is the selected tab, 0 to 4, and selects rows Tappie*10 to Tappie*10+9 of the
    ''' category.
    ''' </summary>
    Dim Tappie As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Data(0) = New DataGridView

        GridCreator(Data(0))

        ' Every Data grid must exist before either click handler runs, because both index
        ' Data(Cat) for any Cat from 0 to 15.
        Data(1) = New DataGridView
        Data(2) = New DataGridView
        Data(3) = New DataGridView
        Data(4) = New DataGridView
        Data(5) = New DataGridView
        Data(6) = New DataGridView
        Data(7) = New DataGridView
        Data(8) = New DataGridView
        Data(9) = New DataGridView
        Data(10) = New DataGridView
        Data(11) = New DataGridView
        Data(12) = New DataGridView
        Data(13) = New DataGridView
        Data(14) = New DataGridView
        Data(15) = New DataGridView

        GridCreator(Data(1))
        GridCreator(Data(2))
        GridCreator(Data(3))
        GridCreator(Data(4))
        GridCreator(Data(5))
        GridCreator(Data(6))
        GridCreator(Data(7))
        GridCreator(Data(8))
        GridCreator(Data(9))
        GridCreator(Data(10))
        GridCreator(Data(11))
        GridCreator(Data(12))
        GridCreator(Data(13))
        GridCreator(Data(14))
        GridCreator(Data(15))

        Knop(0) = PB00
        Knop(1) = PB01
        Knop(2) = PB02
        Knop(3) = PB03
        Knop(4) = PB04
        Knop(5) = PB05
        Knop(6) = PB06
        Knop(7) = PB07
        Knop(8) = PB08
        Knop(9) = PB09
        Knop(10) = PB10
        Knop(11) = PB11
        Knop(12) = PB12
        Knop(13) = PB13
        Knop(14) = PB14
        Knop(15) = PB15

        Klab(0) = LB00
        Klab(1) = LB01
        Klab(2) = LB02
        Klab(3) = LB03
        Klab(4) = LB04
        Klab(5) = LB05
        Klab(6) = LB06
        Klab(7) = LB07
        Klab(8) = LB08
        Klab(9) = LB09
        Klab(10) = LB10
        Klab(11) = LB11
        Klab(12) = LB12
        Klab(13) = LB13
        Klab(14) = LB14
        Klab(15) = LB15


        Icnn(0) = PI00
        Icnn(1) = PI01
        Icnn(2) = PI02
        Icnn(3) = PI03
        Icnn(4) = PI04
        Icnn(5) = PI05
        Icnn(6) = PI06
        Icnn(7) = PI07
        Icnn(8) = PI08
        Icnn(9) = PI09

        Styl(0) = lblS00
        Styl(1) = lblS01
        Styl(2) = lblS02
        Styl(3) = lblS03
        Styl(4) = lblS04
        Styl(5) = lblS05
        Styl(6) = lblS06
        Styl(7) = lblS07
        Styl(8) = lblS08
        Styl(9) = lblS09

        Noot(0) = lblN00
        Noot(1) = lblN01
        Noot(2) = lblN02
        Noot(3) = lblN03
        Noot(4) = lblN04
        Noot(5) = lblN05
        Noot(6) = lblN06
        Noot(7) = lblN07
        Noot(8) = lblN08
        Noot(9) = lblN09

        Locn(0) = lblP00
        Locn(1) = lblP01
        Locn(2) = lblP02
        Locn(3) = lblP03
        Locn(4) = lblP04
        Locn(5) = lblP05
        Locn(6) = lblP06
        Locn(7) = lblP07
        Locn(8) = lblP08
        Locn(9) = lblP09

        pcNt(0) = pcNoot0
        pcNt(1) = pcNoot1
        pcNt(2) = pcNoot2
        pcNt(3) = pcNoot3
        pcNt(4) = pcNoot4
        pcNt(5) = pcNoot5
        pcNt(6) = pcNoot6
        pcNt(7) = pcNoot7
        pcNt(8) = pcNoot8
        pcNt(9) = pcNoot9

        Cmnt(0) = lblC00
        Cmnt(1) = lblC01
        Cmnt(2) = lblC02
        Cmnt(3) = lblC03
        Cmnt(4) = lblC04
        Cmnt(5) = lblC05
        Cmnt(6) = lblC06
        Cmnt(7) = lblC07
        Cmnt(8) = lblC08
        Cmnt(9) = lblC09

        Vlak(0) = pan00
        Vlak(1) = pan01
        Vlak(2) = pan02
        Vlak(3) = pan03
        Vlak(4) = pan04
        Vlak(5) = pan05
        Vlak(6) = pan06
        Vlak(7) = pan07
        Vlak(8) = pan08
        Vlak(9) = pan09

        Tapp(0) = PT0
        Tapp(1) = PT1
        Tapp(2) = PT2
        Tapp(3) = PT3
        Tapp(4) = PT4

        Tlab(0) = LT0
        Tlab(1) = LT1
        Tlab(2) = LT2
        Tlab(3) = LT3
        Tlab(4) = LT4

        Maat(0) = PM0
        Maat(1) = PM1
        Maat(2) = PM2
        Maat(3) = PM3
        Maat(4) = PM4
        Maat(5) = PM5
        Maat(6) = PM6
        Maat(7) = PM7
        Maat(8) = PM8


        Mlab(0) = LM0
        Mlab(1) = LM1
        Mlab(2) = LM2
        Mlab(3) = LM3
        Mlab(4) = LM4
        Mlab(5) = LM5
        Mlab(6) = LM6
        Mlab(7) = LM7
        Mlab(8) = LM8


        ' Each button label is re-parented onto its picture box so its transparent background
        ' shows the button image; all start unselected.
        For i = 0 To 15
            Klab(i).Parent = Knop(i)
            Klab(i).Location = New Point(5, 4)
            Klab(i).Show()
            Knop(i).Image = imlButtons.Images(0)
            Klab(i).BackColor = Color.Transparent
            Klab(i).ForeColor = Color.Gainsboro
        Next

        ' Category 0 starts selected, matching Cat and lastCat starting at 0.
        Klab(0).ForeColor = Color.Black
        Knop(0).Image = imlButtons.Images(1)

        For i = 0 To 9 : Icnn(i).Image = imlIcons.Images(0) : Next

        ' Tabs start labelled P1 to P5 for browse mode; result mode relabels them R1 to R5.
        For i = 0 To 4
            Tlab(i).Parent = Tapp(i)
            Tlab(i).Location = New Point(17, 10)
            Tapp(i).Image = imlTabs.Images(0)
            Tlab(i).Text = "P" & (i + 1).ToString
            Tlab(i).BackColor = Color.Transparent
            Tlab(i).ForeColor = Color.FromArgb(70, 70, 70)
        Next


        For i = 0 To 8
            Maat(i).Image = imlMeasure.Images(0)
            Mlab(i).Parent = Maat(i)
            Mlab(i).Location = New Point(5, 5)
            Mlab(i).BackColor = Color.Transparent
            Mlab(i).ForeColor = Color.White
        Next
        Tapp(0).Image = imlTabs.Images(1)
        Tlab(0).ForeColor = Color.White

        ' dgrMain must be filled here, because the category loop and Styler below index its rows.
        gr.MainGridFiller(dgrMain)

        RemPos(0) = 0
        RemPos(1) = 0
        RemPos(2) = 0
        Lighter(0)

        ' Runs last, after every control has been placed and styled.
        rs.FindAllControls(Me)

    End Sub



    Private Sub Form1_ResizeBegin(sender As Object, e As EventArgs) Handles MyBase.ResizeBegin

        ' The size at the start of a drag is kept so ResizeEnd can tell which dimension the user
        ' changed.
        formWidth = Width
        formHeight = Height

    End Sub


    Private Sub Form1_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize

        rs.ResizeAllControls(Me)
        ' FontSizer is read after resizing so that the fonts the handlers later create for Styl
        ' match lblS00's current size.
        FontSizer = (lblS00.Font.Size)
    End Sub

    Private Sub Form1_ResizeEnd(sender As Object, e As EventArgs) Handles MyBase.ResizeEnd

        ' The two factors are reciprocals, so the window keeps one ratio. If only the height
        ' changed (say to 400), the width becomes about 593; if only the width changed (say to
        ' 800), the height becomes about 539. If both changed, the width follows the new height.
        ' The third test also re-applies the width after the first or second line has altered a
        ' dimension.
        If formWidth = Width Then Width = 1.483695652173913 * Height
        If formHeight = Height Then Height = 0.673992673992674 * Width
        If Not formWidth = Width And Not formHeight = Height Then Width = 1.483695652173913 * Height
    End Sub


    Private Sub PB00_Click(sender As Object, e As EventArgs) Handles PB00.Click, PB01.Click, PB02.Click, PB03.Click, PB04.Click, PB05.Click, PB06.Click, PB07.Click, PB08.Click, PB09.Click, PB10.Click, PB11.Click, PB12.Click, PB13.Click, PB14.Click, PB15.Click,
LB00.Click, LB01.Click, LB02.Click, LB03.Click, LB04.Click, LB05.Click, LB06.Click, LB07.Click, LB08.Click, LB09.Click, LB10.Click, LB11.Click, LB12.Click, LB13.Click, LB14.Click, LB15.Click

        ' A category click always starts on the first tab.
        Tappie = 0

        ' The Tag holds the category index; a Tag outside 0 to 15 would overflow the button and
        ' grid arrays.
        Cat = Val(DirectCast(sender, Control).Tag)
        Neutraal()
        ' Browse mode: none of the search, tempo or measure views is open.
        If txtSearch.Visible = False And panTempo.Visible = False And panMeasure.Visible = False Then

            ' The Number order is restored because search mode sorts dgrMain by Style, and finding
            ' j depends on rows in Number order.
            dgrMain.Sort(dgrMain.Columns(MainColumn.Number), System.ComponentModel.ListSortDirection.Ascending)
            Knop(lastCat).Image = imlButtons.Images(0)
            Klab(lastCat).ForeColor = Color.Gainsboro

            Knop(Cat).Image = imlButtons.Images(1)
            Klab(Cat).ForeColor = Color.Black

            lastCat = Cat

            Tabber()

            Tapp(0).Image = imlTabs.Images(1)
            Tlab(0).ForeColor = Color.White

            Tlab(0).Visible = True
            Tlab(1).Visible = True

            ' Cat is an Integer tested against string cases, which VB converts. The case picks
            ' five, four, three or two visible tabs for the category; Tlab(0) and Tlab(1) are
            ' shown for every category.
            Select Case Cat
                Case "0", "2", "4", "5", "6", "15"
                    Tapp(2).Visible = True
                    Tapp(3).Visible = True
                    Tapp(4).Visible = True
                    Tlab(2).Visible = True
                    Tlab(3).Visible = True
                    Tlab(4).Visible = True

                Case "3", "7", "8", "9", "11", "14"
                    Tapp(2).Visible = True
                    Tapp(3).Visible = True
                    Tapp(4).Visible = False

                    Tlab(2).Visible = True
                    Tlab(3).Visible = True
                    Tlab(4).Visible = False


                Case "1", "10", "12"
                    Tapp(2).Visible = True
                    Tapp(3).Visible = False
                    Tapp(4).Visible = False

                    Tlab(2).Visible = True
                    Tlab(3).Visible = False
                    Tlab(4).Visible = False


                Case "13"
                    Tapp(2).Visible = False
                    Tapp(3).Visible = False
                    Tapp(4).Visible = False

                    Tlab(2).Visible = False
                    Tlab(3).Visible = False
                    Tlab(4).Visible = False


            End Select

            ' Walks to the first row whose Category text contains Cat's digits. Such a row must
            ' exist; otherwise the loop indexes past the last row and throws.
            j = 0
            Do Until InStr(dgrMain.Rows(j).Cells(MainColumn.Category).Value, Cat.ToString, CompareMethod.Text) > 0
                j = j + 1
            Loop
            Styler(j)

            ' Restores a remembered highlight only when it belongs to this category and its first
            ' tab.
            If RemPos(0) = Cat And RemPos(1) = 0 Then Lighter(RemPos(2))

        End If

        ' Result mode: buttons reflect Remem, and the clicked category is drawn with image 2 if it
        ' has results.
        If txtSearch.Visible = True Or panTempo.Visible = True Or panMeasure.Visible = True Then
            For i = 0 To 4 : Tlab(i).Text = "R" & (i + 1).ToString : Next
            For i = 0 To 15
                Knop(i).Image = IIf(Remem(i) = True, imlButtons.Images(1), imlButtons.Images(0))
                Klab(i).ForeColor = IIf(Remem(i) = True, Color.Black, Color.Gainsboro)
            Next

            For i = 0 To 9 : Vlak(i).Visible = True : Next

            If Remem(Cat) = True Then
                Knop(Cat).Image = imlButtons.Images(2)
                Klab(Cat).ForeColor = Color.Black
            Else
                ' A category without results shows no slots and no tabs.
                For i = 0 To 9 : Vlak(i).Visible = False : Next
                For i = 0 To 4 : Tapp(i).Visible = False : Tlab(i).Visible = False : Next
                Exit Sub
            End If

            ' One row is subtracted for the grid's trailing new row, so Totaal is the number of
            ' hits.
            Dim Totaal As Integer = Data(Cat).Rows.Count - 1

            For i = 0 To 4
                Tapp(i).Visible = False
                Tlab(i).Visible = False
                Tapp(i).Image = imlTabs.Images(0)
                Tlab(i).ForeColor = Color.FromArgb(70, 70, 70)
                Tlab(i).Text = "R" & (i + 1).ToString
            Next

            Tapp(0).Image = imlTabs.Images(1)
            Tlab(0).ForeColor = Color.White

            ' Ten hits fit on each tab: 23 rows give Totaal 22, which shows R1 to R3. Above 50 no
            ' case matches, so every tab stays hidden.
            Select Case Totaal
                Case 0
                    For i = 0 To 4
                        Tapp(i).Visible = False
                        Tlab(i).ForeColor = Color.FromArgb(70, 70, 70)
                        Tlab(i).Text = "R" & (i + 1).ToString
                    Next
                Case 1 To 10
                    Tapp(0).Visible = True
                    Tlab(0).Visible = True
                Case 11 To 20
                    Tapp(0).Visible = True
                    Tapp(1).Visible = True
                    Tlab(0).Visible = True
                    Tlab(1).Visible = True
                Case 21 To 30
                    Tapp(0).Visible = True
                    Tapp(1).Visible = True
                    Tapp(2).Visible = True
                    Tlab(0).Visible = True
                    Tlab(1).Visible = True
                    Tlab(2).Visible = True
                Case 31 To 40
                    Tapp(0).Visible = True
                    Tapp(1).Visible = True
                    Tapp(2).Visible = True
                    Tapp(3).Visible = True
                    Tlab(0).Visible = True
                    Tlab(1).Visible = True
                    Tlab(2).Visible = True
                    Tlab(3).Visible = True
                Case 41 To 50
                    Tapp(0).Visible = True
                    Tapp(1).Visible = True
                    Tapp(2).Visible = True
                    Tapp(3).Visible = True
                    Tapp(4).Visible = True
                    Tlab(0).Visible = True
                    Tlab(1).Visible = True
                    Tlab(2).Visible = True
                    Tlab(3).Visible = True
                    Tlab(4).Visible = True

            End Select

            ' Fills the first page from rows 0 to 9. The trailing new row has empty cells and
            ' shows as a blank slot; the first index past it throws. The catch hides that slot and
            ' the one before it, which is the blank new row the first time. For example, with 3
            ' hits Rows.Count is 4, and l = 4 hides slots 3 and 4.
            For l As Integer = 0 To 9
                Vlak(l).Visible = True
                Try
                    Styl(l).Font = New Font("Verdana", FontSizer)
                    ' Data grids and dgrMain use different column layouts: ResultColumn here and
                    ' MainColumn in dgrMain.
                    Styl(l).Text = Data(Cat).Rows(l).Cells(ResultColumn.Style).Value


                    ' A Font cell of "1" switches the style text to Arial Narrow; any other value
                    ' keeps Verdana.
                    If Data(Cat).Rows(l).Cells(ResultColumn.Font).Value = "1" Then Styl(l).Font = New Font("Arial Narrow", FontSizer)


                    Noot(l).Text = Data(Cat).Rows(l).Cells(ResultColumn.Tempo).Value


                    Cmnt(l).Text = Data(Cat).Rows(l).Cells(ResultColumn.Comment).Value
                    Locn(l).Text = Data(Cat).Rows(l).Cells(ResultColumn.Location).Value
                    Dim num As Integer = Data(Cat).Rows(l).Cells(ResultColumn.Icon).Value
                    Icnn(l).Image = imlIcons.Images(num)
                    Vlak(l).Visible = True
                Catch
                    If l - 1 > 0 Then Vlak(l - 1).Visible = False
                    Vlak(l).Visible = False
                End Try
            Next

            ' With 9 hits the catch never fires, since row 9 is the new row, so slot 9 is hidden
            ' here.
            If Data(Cat).Rows.Count = 10 Then pan09.Visible = False
        End If


    End Sub

    Private Sub PT0_Click(sender As Object, e As EventArgs) Handles PT0.Click, PT1.Click, PT2.Click, PT3.Click, PT4.Click,
                                                                    LT0.Click, LT1.Click, LT2.Click, LT3.Click, LT4.Click

        ' The Tag holds the tab index 0 to 4.
        Tappie = Val(DirectCast(sender, Control).Tag)
        TabMem = Tappie

        If txtSearch.Visible = False And panTempo.Visible = False And panMeasure.Visible = False Then


            dgrMain.Sort(dgrMain.Columns(MainColumn.Number), System.ComponentModel.ListSortDirection.Ascending)

            For i = 0 To 9
                Vlak(i).Visible = True
            Next

            Tabber()
            Tapp(Tappie).Image = imlTabs.Images(1)
            Tlab(Tappie).ForeColor = Color.White

            Neutraal()

            ' Row j + Tappie*10 + i relies on a category's rows following each other from j. With
            ' j = 37, tab 2 and slot 4, row 61 is read. A slot is hidden when that row belongs to
            ' another category or lies past the end of dgrMain.
            For i = 0 To 9
                Styl(i).Text = ""
                Try
                    If dgrMain.Rows(j + Tappie * 10 + i).Cells(MainColumn.Category).Value = Cat Then
                        Styl(i).Font = New Font("Verdana", FontSizer)
                        Styl(i).Text = dgrMain.Rows(j + Tappie * 10 + i).Cells(MainColumn.Style).Value


                        If dgrMain.Rows(j + Tappie * 10 + i).Cells(MainColumn.Font).Value = "1" Then Styl(i).Font = New Font("Arial Narrow", FontSizer)


                        ' Val turns a non-numeric tempo into 0, so the slot shows "0" rather than
                        ' the raw text.
                        Noot(i).Text = Val(dgrMain.Rows(j + Tappie * 10 + i).Cells(MainColumn.Tempo).Value).ToString
                        Cmnt(i).Text = dgrMain.Rows(j + Tappie * 10 + i).Cells(MainColumn.Comment).Value

                        ' Browse rows show a blank location; only result rows carry one.
                        Locn(i).Text = " "
                        Dim num As Integer = dgrMain.Rows(j + Tappie * 10 + i).Cells(MainColumn.Icon).Value
                        Icnn(i).Image = imlIcons.Images(num)
                    Else
                        Vlak(i).Visible = False
                    End If
                Catch
                    Vlak(i).Visible = False
                End Try
            Next


            ' Re-applies the remembered highlight only on the category and tab where it was set.
            If RemPos(0) = Cat And RemPos(1) = Tappie Then Lighter(RemPos(2))

        End If

        ' Result mode pages through Data(Cat) from row Tappie*10. The catch and the pan09 checks
        ' below handle the trailing new row as on the first page.
        If txtSearch.Visible = True Or panTempo.Visible = True Or panMeasure.Visible = True Then


            For i = 0 To 4
                Tapp(i).Image = imlTabs.Images(0)
                Tlab(i).ForeColor = Color.FromArgb(70, 70, 70)
            Next
            For i = 0 To 9 : Vlak(i).Visible = False : Next
            Tapp(Tappie).Image = imlTabs.Images(1)
            Tlab(Tappie).ForeColor = Color.White
            For i = 0 To 9
                Try
                    Styl(i).Font = New Font("Verdana", FontSizer)
                    Styl(i).Text = Data(Cat).Rows(Tappie * 10 + i).Cells(ResultColumn.Style).Value


                    If Data(Cat).Rows(Tappie * 10 + i).Cells(ResultColumn.Font).Value = "1" Then Styl(i).Font = New Font("Arial Narrow", FontSizer)


                    Noot(i).Text = Val(Data(Cat).Rows(Tappie * 10 + i).Cells(ResultColumn.Tempo).Value).ToString
                    Cmnt(i).Text = Data(Cat).Rows(Tappie * 10 + i).Cells(ResultColumn.Comment).Value
                    Locn(i).Text = Data(Cat).Rows(Tappie * 10 + i).Cells(ResultColumn.Location).Value
                    Dim num As Integer = Data(Cat).Rows(Tappie * 10 + i).Cells(ResultColumn.Icon).Value
                    Icnn(i).Image = imlIcons.Images(num)
                    Vlak(i).Visible = True
                Catch
                    If i - 1 > 0 Then Vlak(i - 1).Visible = False
                    Vlak(i).Visible = False
                End Try
            Next

            ' With 9, 19, 29, 39 or 49 hits (the grid counts its new row too), the tenth slot on the
            ' last tab is hidden.
            If Tappie = 0 And Data(Cat).Rows.Count = 10 Then pan09.Visible = False
            If Tappie = 1 And Data(Cat).Rows.Count = 20 Then pan09.Visible = False
            If Tappie = 2 And Data(Cat).Rows.Count = 30 Then pan09.Visible = False
            If Tappie = 3 And Data(Cat).Rows.Count = 40 Then pan09.Visible = False
            If Tappie = 4 And Data(Cat).Rows.Count = 50 Then pan09.Visible = False
        End If

    End Sub

    Private Sub Psearch_Click(sender As Object, e As EventArgs) Handles Psearch.Click

        ' Opening or closing search resets Matty and closes the measure panel, so at most one of
        ' these views is open.
        Matty = 8
        panMeasure.Visible = False

        txtSearch.Visible = IIf(txtSearch.Visible = True, False, True)
        If txtSearch.Visible = False Then
            dgrMain.Sort(dgrMain.Columns(MainColumn.Number), System.ComponentModel.ListSortDirection.Ascending)

            lblActive.Visible = False
            ' When the box held text, clearing it raises TextChanged, which disables Timer1 so no
            ' pending search fires after search closes.
            txtSearch.Text = ""
            For i = 0 To 15
                Knop(i).Image = imlButtons.Images(0)
                Klab(i).ForeColor = Color.Gainsboro
            Next
            Knop(0).Image = imlButtons.Images(1)
            Klab(0).ForeColor = Color.Black

            For i = 0 To 4
                Tapp(i).Visible = True
                Tlab(i).Visible = True
                Tapp(i).Image = imlTabs.Images(0)
                Tlab(i).ForeColor = Color.FromArgb(70, 70, 70)
                Tlab(i).Text = "P" & (i + 1).ToString
            Next
            Tapp(0).Image = imlTabs.Images(1)
            Tlab(0).ForeColor = Color.White

            ' Closing search returns to category 0, tab 0, with the remembered position cleared
            ' and j found again for category 0.
            Lighter(0)
            RemPos(0) = 0
            RemPos(1) = 0
            RemPos(2) = 0
            Cat = 0
            lastCat = 0
            Tappie = 0

            j = 0
            Do Until InStr(dgrMain.Rows(j).Cells(MainColumn.Category).Value, 0.ToString, CompareMethod.Text) > 0
                j = j + 1
            Loop
            Styler(j)

        Else
            ' Search mode sorts dgrMain by Style, which the browse handlers undo by sorting on
            ' Number again.
            dgrMain.Sort(dgrMain.Columns(MainColumn.Style), System.ComponentModel.ListSortDirection.Ascending)
            Neutraal()
            lblActive.Left = Psearch.Left
            lblActive.Visible = True
            Clearer()
            txtSearch.Select()

            If txtSearch.Text <> "" Then
                Neutraal()

                For i = 0 To 9
                    Styl(i).Text = ""
                    Noot(i).Text = ""
                    Cmnt(i).Text = ""
                Next

                ' Result grids and Remem flags are emptied before Searcher runs, so no rows or
                ' highlights from an earlier search remain.
                For i = 0 To 15
                    Data(i).Rows.Clear()
                    Knop(i).Image = imlButtons.Images(0)
                    Klab(i).ForeColor = Color.Gainsboro
                    Remem(i) = False

                Next
                Searcher("Style", "")
                Tappie = 0
            End If
        End If
    End Sub




    Private Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged

        ' Any edit hides the slots and tabs until a search fills them again.
        For i = 0 To 9 : Vlak(i).Visible = False : Next
        For i = 0 To 4 : Tapp(i).Visible = False : Next

        ' The search is left to Timer1's tick rather than run in this handler, and emptying the
        ' box cancels a pending tick.
        If Len(txtSearch.Text) > 0 Then Timer1.Enabled = True Else Timer1.Enabled = False

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        Neutraal()
        Clearer()
        Searcher("Style", "")
        ' Disabling the timer makes each enable run the search once.
        Timer1.Enabled = False

    End Sub


End Class
