''' <summary>
''' Scales a window's controls with the window. FindAllControls notes every control's place, size
''' and font against the window's size; ResizeAllControls applies them after a resize.
''' </summary>
Public Class Resizer

    Private ReadOnly Originale As New Dictionary(Of Control, Tuple(Of Rectangle, Single))
    Private OriginalGroesse As Size

    Public Sub FindAllControls(container As Control)
        If Originale.Count = 0 Then OriginalGroesse = container.ClientSize
        For Each c As Control In container.Controls
            Originale(c) = Tuple.Create(c.Bounds, c.Font.Size)
            If c.HasChildren Then FindAllControls(c)
        Next
    End Sub

    Public Sub ResizeAllControls(container As Control)
        If Originale.Count = 0 OrElse OriginalGroesse.Width = 0 OrElse OriginalGroesse.Height = 0 Then Exit Sub
        Dim Top As Control = container.FindForm()
        If Top Is Nothing Then Top = container
        Dim fx As Single = CSng(Top.ClientSize.Width / OriginalGroesse.Width)
        Dim fy As Single = CSng(Top.ClientSize.Height / OriginalGroesse.Height)
        If fx <= 0 OrElse fy <= 0 Then Exit Sub
        For Each c As Control In container.Controls
            Dim Original As Tuple(Of Rectangle, Single) = Nothing
            If Originale.TryGetValue(c, Original) Then
                Dim r As Rectangle = Original.Item1
                c.SetBounds(CInt(r.X * fx), CInt(r.Y * fy), CInt(r.Width * fx), CInt(r.Height * fy))
                c.Font = New Font(c.Font.FontFamily, Original.Item2 * Math.Min(fx, fy), c.Font.Style)
            End If
            If c.HasChildren Then ResizeAllControls(c)
        Next
    End Sub

End Class
