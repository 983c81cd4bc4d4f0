' Drives the form's search modes over the master grid dgrMain: a text search, a measure filter and
' a tempo range, each shown in its own panel, and the return to plain category browsing when all
' three are hidden. Each search first runs Clearer, which empties the sixteen per-category Data
' tables and Remem flags. Searcher then copies every matching dgrMain row into the Data table
' named by its Category cell and lights that category's button. Clicking a shown row while a
' search panel is open reads the row's page and row from its location label, leaves search mode
' and redraws that category page with the row lit. Page drawing shares the form fields i, j, Cat,
' Tappie and RemPos with the rest of the class, and Neutraal runs before Lighter so one row is
' left lit.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Pmeasure_Click(sender As Object, e As EventArgs) Handles Pmeasure.Click

        ' Opening the measure panel closes the text search and the tempo panel, so at most one
        ' search mode is showing.
        txtSearch.Visible = False
        txtSearch.Text = ""
        panTempo.Visible = False
        ' IIf flips the panel, so a second click on the button hides it again and leaves measure
        ' mode.
        panMeasure.Visible = IIf(panMeasure.Visible = True, False, True)

        If panMeasure.Visible Then
            ' Sorting by Style puts dgrMain in name order before Searcher walks it, so results are
            ' collected in that order.
            dgrMain.Sort(dgrMain.Columns(MainColumn.Style), System.ComponentModel.ListSortDirection.Ascending)
            lblActive.Left = Pmeasure.Left
            lblActive.Visible = True
            ' Clearer must come first, because Searcher only appends rows and would otherwise add
            ' them twice.
            Clearer()
            i = 0
            ' Reruns the search for the measure whose label PM0_Click left black; with none black,
            ' nothing is searched and the results stay empty.
            Do
                If Mlab(i).ForeColor = Color.Black Then
                    Dim DatPut As String = ""
                    Select Case i
                        Case 0
                            DatPut = "2/4"
                        Case 1
                            DatPut = "3/4"
                        Case 2
                            DatPut = "4/4"
                        Case 3
                            DatPut = "6/4"
                        Case 4
                            DatPut = "6/8"
                        Case 5
                            DatPut = "12/8"
                        Case 6
                            DatPut = "8"
                        Case 7
                            DatPut = "16"
                        Case 8
                            DatPut = "0/0"
                        Case Else
                            DatPut = "Dummy"
                    End Select
                    Searcher("Measure", DatPut)
                End If
                i = i + 1
            Loop Until i > 8
        End If

        ' Reached after a toggle that hid the panel; this restores browse mode at category 0, page
        ' 0, row 0.
        If txtSearch.Visible = False And panTempo.Visible = False And panMeasure.Visible = False Then
            ' Sorting by Number restores the order the page drawing relies on, where a category's
            ' rows are read as a run starting at its first row.
            dgrMain.Sort(dgrMain.Columns(MainColumn.Number), System.ComponentModel.ListSortDirection.Ascending)
            lblActive.Visible = False
            txtSearch.Text = ""
            i = 0
            ' Unlights all sixteen category buttons, then lights button 0.
            Do
                Knop(i).Image = imlButtons.Images(0)
                Klab(i).ForeColor = Color.Gainsboro
                i = i + 1
            Loop Until i > 15
            Knop(0).Image = imlButtons.Images(1)
            Klab(0).ForeColor = Color.Black


            ' Rebuilds the five page tabs as visible P1 to P5, with tab 0 selected below.
            i = 0
            Do
                Tapp(i).Visible = True
                Tlab(i).Visible = True

                Tapp(i).Image = imlTabs.Images(0)
                Tlab(i).ForeColor = Color.FromArgb(70, 70, 70)
                Tlab(i).Text = "P" & (i + 1).ToString
                i = i + 1
            Loop Until i > 4

            Tapp(0).Image = imlTabs.Images(1)
            Tlab(0).ForeColor = Color.White
            Neutraal()
            Lighter(0)
            ' Resets the remembered place, the category and the page to category 0, page 0, row 0.
            RemPos(0) = 0
            RemPos(1) = 0
            RemPos(2) = 0
            Cat = 0
            lastCat = 0
            Tappie = 0
            j = 0
            ' Finds the first row whose Category text contains "0"; the loop has no upper bound,
            ' so such a row must exist. Styler then shows that row and the nine after it.
            While InStr(dgrMain.Rows(j).Cells(MainColumn.Category).Value, 0.ToString(), CompareMethod.Text) <= 0
                j = j + 1
            End While
            Styler(j)

        End If
    End Sub

    ''' <summary>
    ''' One handler serves the nine PM and nine LM controls; each Tag must hold an index 0 to 8 and
    ''' is converted implicitly when used as an array index.
    ''' </summary>
    Private Sub PM0_Click(sender As Object, e As EventArgs) Handles PM8.Click, PM7.Click, PM6.Click, PM5.Click, PM4.Click, PM3.Click, PM2.Click, PM1.Click, PM0.Click, LM8.Click, LM7.Click, LM6.Click, LM5.Click, LM4.Click, LM3.Click, LM2.Click, LM1.Click, LM0.Click
        Clearer()
        Dim What As String = CType(sender, Control).Tag

        ' Dims every measure picture and label so only the clicked one shows as selected, which
        ' Pmeasure_Click later detects by its black label.
        i = 0
        Do
            Maat(i).Image = imlMeasure.Images(0)
            Mlab(i).ForeColor = Color.White
            i = i + 1
        Loop Until i > 8


        Maat(What).Image = imlMeasure.Images(1)
        Mlab(What).ForeColor = Color.Black
        ' Matty keeps the selected index; Ptempo_Click sets it to 8.
        Matty = What

        Dim DatPut As String = ""
        ' Maps the index to the text matched exactly against the Measure column, e.g. a Tag of 4
        ' searches for "6/8".
        Select Case What
            Case 0
                DatPut = "2/4"
            Case 1
                DatPut = "3/4"
            Case 2
                DatPut = "4/4"
            Case 3
                DatPut = "6/4"
            Case 4
                DatPut = "6/8"
            Case 5
                DatPut = "12/8"
            Case 6
                DatPut = "8"
            Case 7
                DatPut = "16"
            Case 8
                DatPut = "0/0"
        End Select
        Searcher("Measure", DatPut)
    End Sub

    Private Sub Ptempo_Click(sender As Object, e As EventArgs) Handles Ptempo.Click
        Matty = 8
        txtSearch.Visible = False
        txtSearch.Text = ""
        panMeasure.Visible = False
        ' Same toggle as the measure button, with the measure panel closed first so the two modes
        ' never show together.
        panTempo.Visible = IIf(panTempo.Visible = True, False, True)
        If panTempo.Visible Then
            ' Sorting by Tempo puts dgrMain in tempo order before the search collects its rows.
            dgrMain.Sort(dgrMain.Columns(MainColumn.Tempo), System.ComponentModel.ListSortDirection.Ascending)
            lblActive.Left = Ptempo.Left
            lblActive.Visible = True
            Clearer()
            Neutraal()
            ' Searches with the current TempoMin and tempoMax; a tempo search ignores DatPut.
            Searcher("Tempo", "")
        End If

        ' Closing the tempo panel restores browse mode at category 0 as the measure button does,
        ' here doing the row scan and Styler before the RemPos reset.
        If Not panTempo.Visible Then
            dgrMain.Sort(dgrMain.Columns(MainColumn.Number), System.ComponentModel.ListSortDirection.Ascending)
            lblActive.Visible = False
            txtSearch.Text = ""
            i = 0
            Do
                Knop(i).Image = imlButtons.Images(0)
                Klab(i).ForeColor = Color.Gainsboro
                i = i + 1
            Loop Until i > 15
            Knop(0).Image = imlButtons.Images(1)
            Klab(0).ForeColor = Color.Black


            i = 0
            Do
                Tapp(i).Visible = True
                Tlab(i).Visible = True

                Tapp(i).Image = imlTabs.Images(0)
                Tlab(i).ForeColor = Color.FromArgb(70, 70, 70)
                Tlab(i).Text = "P" & (i + 1).ToString
                i = i + 1
            Loop Until i > 4

            Tapp(0).Image = imlTabs.Images(1)
            Tlab(0).ForeColor = Color.White
            j = 0
            While InStr(dgrMain.Rows(j).Cells(MainColumn.Category).Value, 0.ToString(), CompareMethod.Text) <= 0
                j = j + 1
            End While
            Styler(j)
            RemPos(0) = 0
            RemPos(1) = 0
            RemPos(2) = 0
            Cat = 0
            lastCat = 0
            Tappie = 0

            Lighter(0)
        End If
    End Sub

    ''' <summary>
    ''' Pressing either slider thumb clears the previous results; pbLow_MouseUp searches again with
    ''' the new range when the drag ends.
    ''' </summary>
    Private Sub pbLow_MouseDown(sender As Object, e As MouseEventArgs) Handles pbLow.MouseDown, pbHigh.MouseDown
        Clearer()
    End Sub

    ''' <summary>
    ''' X within a thumb where the drag began. It is updated on every move with no button pressed,
    ''' so it holds the last hover point when a button goes down.
    ''' </summary>
    Dim BeginX As Single
    Private Sub pblow_MouseMove(sender As Object, e As MouseEventArgs) Handles pbLow.MouseMove, pbHigh.MouseMove
        Dim What As String
        Dim Where As Single

        ' The Tag tells the thumbs apart: "H" is the high thumb and "L" the low one.
        What = CType(sender, Control).Tag

        If e.Button = Windows.Forms.MouseButtons.None Then
            BeginX = e.X
        Else

            If What = "H" Then
                ' e.X is relative to the thumb, which moves with the drag, so e.X - BeginX is the
                ' step since the last move and the grab point stays under the cursor.
                Where = pbHigh.Left + (e.X - BeginX)
                ' The high thumb stays between 12 and 30 pixels short of the scale's right end;
                ' pushing it left past the low thumb drags the low thumb along, so low never sits
                ' right of high.
                If Where > 12 And Where < pbScale.Width - 30 Then
                    pbHigh.Left = Where
                    If pbLow.Left < pbHigh.Left Then

                    Else
                        pbLow.Left = pbHigh.Left
                    End If

                End If
            End If
            If What = "L" Then
                Where = pbLow.Left + (e.X - BeginX)
                ' The low thumb has a fixed right limit of 494 rather than one taken from pbScale,
                ' and pushes the high thumb ahead of it.
                If Where > 12 And Where < 494 Then
                    pbLow.Left = Where
                    If pbHigh.Left > pbLow.Left Then

                    Else
                        pbHigh.Left = pbLow.Left
                    End If

                End If
            End If
        End If
        ' Maps pixel position to tempo: the scale width spans 210 steps from 40, so position 0
        ' gives 40 and the full width 250. With a 420-pixel scale and a thumb at 100, 100 / 2 + 40
        ' = 90. This also runs on hover, so the label always follows the thumbs.
        TempoMin = Int(pbLow.Left / (pbScale.Width / 210) + 40)
        tempoMax = Int(pbHigh.Left / (pbScale.Width / 210) + 40)
        lblMinMax.Text = TempoMin.ToString + " - " & tempoMax

    End Sub

    Private Sub pbLow_MouseUp(sender As Object, e As MouseEventArgs) Handles pbLow.MouseUp, pbHigh.MouseUp
        Searcher("Tempo", "")
    End Sub

    ''' <summary>
    ''' One handler serves the ten pan, lblS and lblC controls; the Tag gives the row slot 0 to 9.
    ''' </summary>
    Private Sub lblS00_Click(sender As Object, e As EventArgs) Handles lblC07.Click, lblC06.Click, lblC05.Click, lblC09.Click, lblC08.Click, lblC04.Click, lblC03.Click, lblC02.Click, lblC01.Click, lblC00.Click, lblS09.Click, lblS08.Click, lblS07.Click, lblS06.Click, lblS05.Click, lblS04.Click, lblS03.Click, lblS02.Click, lblS01.Click, lblS00.Click, pan08.Click, pan09.Click, pan07.Click, pan06.Click, pan05.Click, pan04.Click, pan03.Click, pan02.Click, pan01.Click, pan00.Click
        Neutraal()
        Dim What As String = CType(sender, Control).Tag
        ' In browse mode a click only records category, page and row in RemPos and lights that
        ' row.
        If txtSearch.Visible = False And panMeasure.Visible = False And panTempo.Visible = False Then
            RemPos(0) = Cat
            RemPos(1) = Tappie
            RemPos(2) = What
            Lighter(What)
        Else
            dgrMain.Sort(dgrMain.Columns(MainColumn.Number), System.ComponentModel.ListSortDirection.Ascending)
            Dim Plaats As Integer = 0
            Dim Positie As Integer = 0
            ' The location label gives the row's home: its second character is read as the page
            ' number from 1 and its fourth as the row. Characters 3 and 7 give page index 2 and
            ' row 7. Val gives 0 for a non-digit, and only single digits fit.
            Plaats = Val(Mid(Locn(What).Text, 2, 1))
            Positie = Val(Mid(Locn(What).Text, 4, 1))
            RemPos(0) = Cat
            RemPos(1) = Plaats - 1
            RemPos(2) = Positie
            Tappie = 0
            ' Leaves search mode: hides all three panels and the active marker, then rebuilds the
            ' page of Cat, which this handler reads but does not change.
            If txtSearch.Visible = True Or panTempo.Visible = True Or panMeasure.Visible = True Then
                txtSearch.Visible = False
                panMeasure.Visible = False
                panTempo.Visible = False
                lblActive.Visible = False

                i = 0
                Do
                    Knop(i).Image = imlButtons.Images(0)
                    Klab(i).ForeColor = Color.Gainsboro
                    i = i + 1
                Loop Until i > 15
                Knop(Cat).Image = imlButtons.Images(1)
                Klab(Cat).ForeColor = Color.Black
                lastCat = Cat
                i = 0
                Do
                    Vlak(i).Visible = True
                    i = i + 1
                Loop Until i > 9

                i = 0
                Do
                    Tapp(i).Image = imlTabs.Images(0)
                    Tlab(i).ForeColor = Color.FromArgb(70, 70, 70)
                    ' Tab captions are rebuilt as P1 to P5, because results mode relabels them R1
                    ' to R5 and Tabber only recolors them.
                    Tlab(i).Text = "P" + (i + 1).ToString

                    i = i + 1
                Loop Until i > 4

                Tapp(0).Image = imlTabs.Images(1)
                Tlab(0).ForeColor = Color.White
                Tapp(0).Visible = True
                Tapp(1).Visible = True
                Tlab(0).Visible = True
                Tlab(1).Visible = True
                ' Tabs 0 and 1 always show; the category decides how many of tabs 2 to 4 follow,
                ' e.g. category 13 has two pages and category 1 three.
                Select Case Cat
                    Case 0, 2, 4, 5, 6, 15
                        Tapp(2).Visible = True
                        Tapp(3).Visible = True
                        Tapp(4).Visible = True
                        Tlab(2).Visible = True
                        Tlab(3).Visible = True
                        Tlab(4).Visible = True
                    Case 3, 7, 8, 9, 11, 14
                        Tapp(2).Visible = True
                        Tapp(3).Visible = True
                        Tapp(4).Visible = False
                        Tlab(2).Visible = True
                        Tlab(3).Visible = True
                        Tlab(4).Visible = False
                    Case 1, 10, 12
                        Tapp(2).Visible = True
                        Tapp(3).Visible = False
                        Tapp(4).Visible = False
                        Tlab(2).Visible = True
                        Tlab(3).Visible = False
                        Tlab(4).Visible = False
                    Case 13
                        Tapp(2).Visible = False
                        Tapp(3).Visible = False
                        Tapp(4).Visible = False
                        Tlab(2).Visible = False
                        Tlab(3).Visible = False
                        Tlab(4).Visible = False
                End Select

                j = 0
                ' Same first-row scan as in browse mode, but matching Cat's digits.
                While InStr(dgrMain.Rows(j).Cells(MainColumn.Category).Value, Cat.ToString(), CompareMethod.Text) <= 0
                    j = j + 1
                End While
                Styler(j)

                i = 0
                Do
                    Vlak(i).Visible = True
                    i = i + 1
                Loop Until i > 9
                ' Tabber resets the tab colors, then the tab of the clicked row's page is lit.
                Tabber()
                Tapp(Plaats - 1).Image = imlTabs.Images(1)
                Tlab(Plaats - 1).ForeColor = Color.White
                Neutraal()
                Tappie = Plaats - 1
                i = 0
                Do
                    Styl(i).Text = ""
                    Try
                        ' Slot i takes row j + Tappie * 10 + i, so with the category starting at
                        ' row 40 and page index 2, slot 3 reads row 63. A row of another category,
                        ' or an index past the grid that throws, hides the slot instead.
                        If dgrMain.Rows(j + Tappie * 10 + i).Cells(MainColumn.Category).Value = Cat Then
                            Styl(i).Font = New Font("Verdana", FontSizer)
                            Styl(i).Text = dgrMain.Rows(j + Tappie * 10 + i).Cells(MainColumn.Style).Value
                            If dgrMain.Rows(j + Tappie * 10 + i).Cells(MainColumn.Font).Value = "1" Then Styl(i).Font = New Font("Arial Narrow", FontSizer)
                            Noot(i).Text = Val(dgrMain.Rows(j + Tappie * 10 + i).Cells(MainColumn.Tempo).Value).ToString
                            Cmnt(i).Text = dgrMain.Rows(j + Tappie * 10 + i).Cells(MainColumn.Comment).Value
                            ' Location text is blanked on browse pages; in this file it is read
                            ' only while a search panel is open.
                            Locn(i).Text = " "
                            Dim Iconne As Integer = dgrMain.Rows(j + Tappie * 10 + i).Cells(MainColumn.Icon).Value
                            Icnn(i).Image = imlIcons.Images(Iconne)

                        Else
                            Vlak(i).Visible = False
                        End If
                    Catch
                        Vlak(i).Visible = False
                    End Try
                    i = i + 1
                Loop Until i > 9
                ' Lights the clicked row at its home position; Neutraal ran just before, so no
                ' other row stays lit.
                Lighter(Positie)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Appends each matching dgrMain row to Data(category) in GridCreator's column order, lights
    ''' that category's button and sets its Remem flag. Nothing is removed here, so Clearer must run
    ''' first.
    ''' </summary>
    Private Sub Searcher(ByVal What As String, ByVal DatPut As String)
        ' txtData holds the copy of the search text that the Style match reads.
        txtData.Text = txtSearch.Text
        Dim x As Integer = dgrMain.Rows.Count - 1
        Dim Plaats As Integer = 0
        Select Case What
            Case "Tempo"
                For i = 0 To x
                    ' The tempo range is inclusive at both ends, and Val makes a cell without a
                    ' leading number count as tempo 0.
                    If Val(dgrMain.Rows(i).Cells(MainColumn.Tempo).Value) >= TempoMin And Val(dgrMain.Rows(i).Cells(MainColumn.Tempo).Value) <= tempoMax Then
                        ' The Category cell must hold 0 to 15, the range of Data, Knop and Klab
                        ' that Clearer resets.
                        Data(dgrMain.Rows(i).Cells(MainColumn.Category).Value).Rows.Add(dgrMain.Rows(i).Cells(MainColumn.Style).Value, Val(dgrMain.Rows(i).Cells(MainColumn.Tempo).Value).ToString, dgrMain.Rows(i).Cells(MainColumn.Measure).Value,
                                                                    dgrMain.Rows(i).Cells(MainColumn.Comment).Value, dgrMain.Rows(i).Cells(MainColumn.Loc).Value, dgrMain.Rows(i).Cells(MainColumn.Icon).Value, dgrMain.Rows(i).Cells(MainColumn.Font).Value)
                        Plaats = dgrMain.Rows(i).Cells(MainColumn.Category).Value
                        Knop(Plaats).Image = imlButtons.Images(1)
                        Klab(Plaats).ForeColor = Color.Black
                        Remem(Plaats) = True
                    End If
                Next
            Case "Style"
                For i = 0 To x
                    ' A case-insensitive substring match. Empty search text matches every row,
                    ' because InStr returns 1 for an empty search string. A name's "&&" is the "&"
                    ' its label shows.
                    If InStr(UCase(Replace(dgrMain.Rows(i).Cells(MainColumn.Style).Value, "&&", "&")), UCase(txtData.Text)) > 0 Then

                        Data(dgrMain.Rows(i).Cells(MainColumn.Category).Value).Rows.Add(dgrMain.Rows(i).Cells(MainColumn.Style).Value, Val(dgrMain.Rows(i).Cells(MainColumn.Tempo).Value).ToString, dgrMain.Rows(i).Cells(MainColumn.Measure).Value,
                                                                   dgrMain.Rows(i).Cells(MainColumn.Comment).Value, dgrMain.Rows(i).Cells(MainColumn.Loc).Value, dgrMain.Rows(i).Cells(MainColumn.Icon).Value, dgrMain.Rows(i).Cells(MainColumn.Font).Value)
                        Plaats = dgrMain.Rows(i).Cells(MainColumn.Category).Value

                        Knop(Plaats).Image = imlButtons.Images(1)
                        Klab(Plaats).ForeColor = Color.Black
                        Remem(Plaats) = True
                    End If
                Next
            Case "Measure"
                For i = 0 To x
                    ' Measure matching is an exact text comparison with DatPut.
                    If dgrMain.Rows(i).Cells(MainColumn.Measure).Value = DatPut Then


                        Data(dgrMain.Rows(i).Cells(MainColumn.Category).Value).Rows.Add(dgrMain.Rows(i).Cells(MainColumn.Style).Value, Val(dgrMain.Rows(i).Cells(MainColumn.Tempo).Value).ToString, dgrMain.Rows(i).Cells(MainColumn.Measure).Value,
                                                                   dgrMain.Rows(i).Cells(MainColumn.Comment).Value, dgrMain.Rows(i).Cells(MainColumn.Loc).Value, dgrMain.Rows(i).Cells(MainColumn.Icon).Value, dgrMain.Rows(i).Cells(MainColumn.Font).Value)
                        Plaats = dgrMain.Rows(i).Cells(MainColumn.Category).Value


                        Knop(Plaats).Image = imlButtons.Images(1)
                        Klab(Plaats).ForeColor = Color.Black
                        Remem(Plaats) = True
                    End If
                Next
        End Select

    End Sub
    ''' <summary>
    ''' Dims all five tabs without touching their captions or visibility.
    ''' </summary>
    Private Sub Tabber()
        i = 0
        Do
            Tapp(i).Image = imlTabs.Images(0)
            Tlab(i).ForeColor = Color.FromArgb(70, 70, 70)
            i = i + 1
        Loop Until i > 4
    End Sub
    ''' <summary>
    ''' Hides and empties the ten rows, hides the five tabs, and for all sixteen categories unlights
    ''' the button, empties the Data table and clears Remem.
    ''' </summary>
    Private Sub Clearer()

        i = 0
        Do
            Vlak(i).Visible = False
            Styl(i).Text = ""
            Noot(i).Text = ""
            Cmnt(i).Text = ""
            Locn(i).Text = ""
            i = i + 1
        Loop Until i > 9


        i = 0
        Do
            Tapp(i).Visible = False
            Tlab(i).Visible = False
            i = i + 1
        Loop Until i > 4

        i = 0
        Do
            Knop(i).Image = imlButtons.Images(0)
            Klab(i).ForeColor = Color.Gainsboro
            Data(i).Rows.Clear()

            Remem(i) = False

            i = i + 1
        Loop Until i > 15

    End Sub

    ''' <summary>
    ''' Paints all ten rows in the dark scheme with the dark note picture; Lighter then inverts a
    ''' single row.
    ''' </summary>
    Private Sub Neutraal()
        i = 0
        Do
            Styl(i).BackColor = Color.FromArgb(40, 40, 40)
            Styl(i).ForeColor = Color.White
            Vlak(i).BackColor = Color.FromArgb(40, 40, 40)
            Vlak(i).ForeColor = Color.White

            Cmnt(i).BackColor = Color.FromArgb(40, 40, 40)
            Cmnt(i).ForeColor = Color.White
            Noot(i).BackColor = Color.FromArgb(40, 40, 40)
            Noot(i).ForeColor = Color.White
            Locn(i).BackColor = Color.FromArgb(40, 40, 40)
            Locn(i).ForeColor = Color.White
            pcNt(i).Image = PnootDonker.Image
            i = i + 1
        Loop Until i > 9
    End Sub

    ''' <summary>
    ''' Inverts one row to a white background with dark text and the light note picture; Pos must be
    ''' 0 to 9.
    ''' </summary>
    Private Sub Lighter(ByVal Pos As Short)


        Styl(Pos).BackColor = Color.White
        Styl(Pos).ForeColor = Color.FromArgb(40, 40, 40)
        Vlak(Pos).BackColor = Color.White
        Vlak(Pos).ForeColor = Color.FromArgb(40, 40, 40)

        Cmnt(Pos).BackColor = Color.White
        Cmnt(Pos).ForeColor = Color.FromArgb(40, 40, 40)
        Noot(Pos).BackColor = Color.White
        Noot(Pos).ForeColor = Color.FromArgb(40, 40, 40)
        Locn(Pos).BackColor = Color.White
        Locn(Pos).ForeColor = Color.FromArgb(40, 40, 40)
        pcNt(Pos).Image = PnootLicht.Image

    End Sub

    ''' <summary>
    ''' Adds the seven columns that Searcher's Rows.Add fills by position; the return value 0
    ''' carries no meaning.
    ''' </summary>
    Function GridCreator(ByVal Control As DataGridView)
        Control.Columns.Add("Style", "Style")
        Control.Columns.Add("Tempo", "Tempo")
        Control.Columns.Add("Measure", "Measure")
        Control.Columns.Add("Comment", "Comment")
        Control.Columns.Add("Location", "Location")
        Control.Columns.Add("Icon", "Icon")
        Control.Columns.Add("Font", "Font")

        Return 0
    End Function
    ''' <summary>
    ''' Fills all ten slots from ListValue onward with no category check, so ListValue + 9 must be a
    ''' row of dgrMain and each Icon cell must index imlIcons.
    ''' </summary>
    Private Function Styler(ByVal ListValue As Integer)

        i = 0
        Do
            Vlak(i).Visible = True
            Styl(i).Font = New Font("Verdana", FontSizer)
            Styl(i).Text = dgrMain.Rows(ListValue + i).Cells(MainColumn.Style).Value
            If dgrMain.Rows(ListValue + i).Cells(MainColumn.Font).Value = "1" Then Styl(i).Font = New Font("Arial Narrow", FontSizer)
            Noot(i).Text = Val(dgrMain.Rows(ListValue + i).Cells(MainColumn.Tempo).Value).ToString
            Cmnt(i).Text = dgrMain.Rows(ListValue + i).Cells(MainColumn.Comment).Value
            Locn(i).Text = " "
            Dim Iconne As Integer = dgrMain.Rows(ListValue + i).Cells(MainColumn.Icon).Value
            Icnn(i).Image = imlIcons.Images(Iconne)
            i = i + 1
        Loop Until i > 9


        Return 0

    End Function

    ''' <summary>
    ''' Double-click opens a web page through the shell's default handler.
    ''' </summary>
    Private Sub pbInternet_DoubleClick(sender As Object, e As EventArgs) Handles pbInternet.DoubleClick
        System.Diagnostics.Process.Start("http://www.style-site.example/")
    End Sub

    Private Sub pbInternet_MouseDown(sender As Object, e As MouseEventArgs) Handles pbInternet.MouseDown
        Dim What As String = ""

        ' Left and right buttons open different pages; any other button opens nothing.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            What = "https://www.music-shop.example/"
        End If

        If e.Button = Windows.Forms.MouseButtons.Right Then
            What = "http://forum.keyboard-forum.example/forum.asp?FORUM_ID=10"
        End If

        If What <> "" Then System.Diagnostics.Process.Start(What)
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Base disposal sits in Finally, so it runs even when disposing the component list
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
