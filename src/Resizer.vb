''' <summary>
''' Scales every control of a container, and its font, with the container's client size. The
''' first sizes are recorded once by FindAllControls, and every resize scales from them, so no
''' rounding adds up over many resizes.
''' </summary>
Public Class Resizer

    Private Structure Recorded
        Dim Ctrl As Control
        Dim Bounds As Rectangle
        Dim Font As Font
    End Structure

    Dim Found As New List(Of Recorded)
    Dim FirstSize As Size

    ''' <summary>
    ''' Records every control under Container, at every depth, with its bounds and font, and the
    ''' container's client size now.
    ''' </summary>
    Public Sub FindAllControls(ByVal Container As Control)
        FirstSize = Container.ClientSize
        Found.Clear()
        Finder(Container)
    End Sub

    Private Sub Finder(ByVal Parent As Control)
        For Each Ctrl As Control In Parent.Controls
            Found.Add(New Recorded With {.Ctrl = Ctrl, .Bounds = Ctrl.Bounds, .Font = Ctrl.Font})
            Finder(Ctrl)
        Next
    End Sub

    ''' <summary>
    ''' Sets each recorded control's bounds to the recorded ones scaled by the client size now
    ''' against the recorded one, and its font size by the height ratio, keeping the family and
    ''' style that the font has now. A minimized window has a client size of zero and leaves every
    ''' control as it was.
    ''' </summary>
    Public Sub ResizeAllControls(ByVal Container As Control)
        If Container.ClientSize.Width = 0 Or Container.ClientSize.Height = 0 Then Exit Sub
        Dim xRatio As Single = Container.ClientSize.Width / FirstSize.Width
        Dim yRatio As Single = Container.ClientSize.Height / FirstSize.Height

        For Each Rec As Recorded In Found
            Rec.Ctrl.Bounds = New Rectangle(Rec.Bounds.X * xRatio, Rec.Bounds.Y * yRatio, Rec.Bounds.Width * xRatio, Rec.Bounds.Height * yRatio)
            Rec.Ctrl.Font = New Font(Rec.Ctrl.Font.FontFamily, Rec.Font.Size * yRatio, Rec.Ctrl.Font.Style, Rec.Font.Unit)
        Next
    End Sub

End Class
