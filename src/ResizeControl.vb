''' <summary>
''' Keeps a form's layout in proportion: FindAllControls records the form's size and the bounds of
''' every control on it, nested ones too; ResizeAllControls scales those bounds by the form's
''' current size against the recorded one.
''' </summary>
Public Class ResizeControl
    Dim formSize As Size
    Dim controlBounds As New Dictionary(Of Control, Rectangle)

    Public Sub FindAllControls(ByVal frm As Form)
        formSize = frm.Size
        controlBounds.Clear()
        RecordControls(frm)
    End Sub

    Private Sub RecordControls(ByVal parent As Control)
        For Each c As Control In parent.Controls
            controlBounds(c) = c.Bounds
            RecordControls(c)
        Next
    End Sub

    Public Sub ResizeAllControls(ByVal frm As Form)
        ' Resize also fires while the designer code sizes the form, before FindAllControls ran.
        If formSize.Width = 0 OrElse formSize.Height = 0 Then Exit Sub
        Dim xRatio As Double = frm.Width / formSize.Width
        Dim yRatio As Double = frm.Height / formSize.Height
        For Each entry In controlBounds
            Dim r As Rectangle = entry.Value
            entry.Key.Bounds = New Rectangle(CInt(r.X * xRatio), CInt(r.Y * yRatio), CInt(r.Width * xRatio), CInt(r.Height * yRatio))
        Next
    End Sub
End Class
