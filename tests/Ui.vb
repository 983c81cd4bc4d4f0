Imports System.Reflection
Imports System.Runtime.ExceptionServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the real Form1 as a user would, through its own controls and events, and reads back
''' what the window shows.
''' </summary>
Module Ui

    Function Started() As Form1
        Dim Main As New Form1
        Main.Show()
        Return Main
    End Function

    ''' <summary>
    ''' Raises an event through the control's own protected On... method, as a click or a mouse
    ''' action on the screen would.
    ''' </summary>
    Sub Raise(Target As Object, Handler As String, Args As EventArgs)
        Try
            Target.GetType().GetMethod(Handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Target, {Args})
        Catch ex As TargetInvocationException
            ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
        End Try
    End Sub

    Sub Click(Target As Control)
        Raise(Target, "OnClick", EventArgs.Empty)
    End Sub

    Sub Mouse(Target As Control, Handler As String, Button As MouseButtons, X As Integer)
        Raise(Target, Handler, New MouseEventArgs(Button, 1, X, 0, 0))
    End Sub

    ''' <summary>Drags a tempo handle by Distance pixels and lets it go.</summary>
    Sub Drag(Handle As Control, Distance As Integer)
        Mouse(Handle, "OnMouseMove", MouseButtons.None, 0)
        Mouse(Handle, "OnMouseDown", MouseButtons.Left, 0)
        Mouse(Handle, "OnMouseMove", MouseButtons.Left, Distance)
        Mouse(Handle, "OnMouseUp", MouseButtons.Left, Distance)
    End Sub

    Function Find(Main As Form1, Name As String) As Control
        Return Main.Controls.Find(Name, True)(0)
    End Function

    Function Shade(Box As Control) As Color
        Return DirectCast(DirectCast(Box, PictureBox).Image, Bitmap).GetPixel(0, 0)
    End Function

    ''' <summary>The style names in the visible slots of the page on screen.</summary>
    Function Shown(Main As Form1) As List(Of String)
        Dim Names As New List(Of String)
        For i = 0 To 9
            If Find(Main, "pan0" & i).Visible Then Names.Add(Find(Main, "lblS0" & i).Text)
        Next
        Return Names
    End Function

    ''' <summary>The slot whose name is highlighted, or -1.</summary>
    Function Highlighted(Main As Form1) As Integer
        For i = 0 To 9
            If Find(Main, "lblS0" & i).BackColor = Color.White Then Return i
        Next
        Return -1
    End Function

    ''' <summary>The tab captions that are visible.</summary>
    Function Tabs(Main As Form1) As String
        Dim Caption As String = ""
        For i = 0 To 4
            If Find(Main, "PT" & i).Visible Then Caption &= Find(Main, "LT" & i).Text & " "
        Next
        Return Caption.Trim()
    End Function

    ''' <summary>The categories whose button shows a selected image (White or Pink).</summary>
    Function Lit(Main As Form1) As List(Of Integer)
        Dim Categories As New List(Of Integer)
        For i = 0 To 15
            If Shade(Find(Main, "PB" & i.ToString("00"))).R > 66 Then Categories.Add(i)
        Next
        Return Categories
    End Function

    ''' <summary>
    ''' Clicks a category in results mode and each of its visible result tabs, and gives each
    ''' visible hit as "name tempo place".
    ''' </summary>
    Function Listed(Main As Form1, Category As Integer) As List(Of String)
        Click(Find(Main, "PB" & Category.ToString("00")))
        Dim Hits As New List(Of String)
        Dim Pages As Integer = Tabs(Main).Split({" "c}, StringSplitOptions.RemoveEmptyEntries).Length
        For Page = 0 To Pages - 1
            Click(Find(Main, "PT" & Page))
            For i = 0 To 9
                If Find(Main, "pan0" & i).Visible Then Hits.Add(Find(Main, "lblS0" & i).Text & " " & Find(Main, "lblN0" & i).Text & " " & Find(Main, "lblP0" & i).Text)
            Next
        Next
        Return Hits
    End Function

    ''' <summary>The hits of every lit category, each as Listed gives it.</summary>
    Function AllListed(Main As Form1) As List(Of String)
        Dim Hits As New List(Of String)
        For Each Category In Lit(Main)
            Hits.AddRange(Listed(Main, Category))
        Next
        Return Hits
    End Function

    ''' <summary>A catalogue row as Listed shows it.</summary>
    Function Entry(Row As String()) As String
        Return Row(2) & " " & Val(Row(3)) & " " & Row(6)
    End Function

    ''' <summary>The catalogue rows that Form1 loaded into dgrMain, in the grid's order.</summary>
    Function Catalogue(Main As Form1) As List(Of String())
        Dim Rows As New List(Of String())
        For Each Row As DataGridViewRow In Main.dgrMain.Rows
            If Not Row.IsNewRow Then Rows.Add(Enumerable.Range(0, 9).Select(Function(c) CStr(Row.Cells(c).Value)).ToArray())
        Next
        Return Rows
    End Function

End Module
