Option Explicit On
''' <summary>
''' Builds the rows of the ignition maps and changes or copies a whole row at once. Every box
''' changed here redraws the charts through its ValueChanged handler.
''' </summary>
Module MapControlMod

    ''' <summary>
    ''' The points in a row.
    ''' </summary>
    Public Const NrOfControls As Integer = 20

    ''' <summary>
    ''' A new row of count boxes drawn into box: "rpm" gives RPM boxes, "angle" angle boxes.
    ''' </summary>
    Public Function CreateMapLine(ByVal kind As String, ByVal box As GroupBox, ByVal left As Integer, ByVal top As Integer, ByVal count As Integer) As ClassDrawIgnMap
        Dim line As New ClassDrawIgnMap

        If kind = "rpm" Then line.DrawIgnRpm(box, left, top, count)
        If kind = "angle" Then line.DrawIgnAngle(box, left, top, count)

        CreateMapLine = line
    End Function

    ''' <summary>
    ''' Every angle box of the row goes up by its Increment, none past bound.
    ''' </summary>
    Public Sub AngleLineInc(ByVal line As ClassDrawIgnMap, ByVal count As Integer, ByVal bound As Decimal)
        Dim num As NumericUpDown
        For i As Integer = 1 To count
            num = line.Angle(i)
            num.Value = Math.Min(num.Value + num.Increment, bound)
        Next
    End Sub

    ''' <summary>
    ''' Every angle box of the row goes down by its Increment, none below bound.
    ''' </summary>
    Public Sub AngleLineDec(ByVal line As ClassDrawIgnMap, ByVal count As Integer, ByVal bound As Decimal)
        Dim num As NumericUpDown
        For i As Integer = 1 To count
            num = line.Angle(i)
            num.Value = Math.Max(num.Value - num.Increment, bound)
        Next
    End Sub

    Public Sub AngleLineCopy(ByVal source As ClassDrawIgnMap, ByVal target As ClassDrawIgnMap, ByVal count As Integer)
        For i As Integer = 1 To count
            DirectCast(target.Angle(i), NumericUpDown).Value = DirectCast(source.Angle(i), NumericUpDown).Value
        Next
    End Sub

    Public Sub RpmLineCopy(ByVal source As ClassDrawIgnMap, ByVal target As ClassDrawIgnMap, ByVal count As Integer)
        For i As Integer = 1 To count
            DirectCast(target.Rpm(i), NumericUpDown).Value = DirectCast(source.Rpm(i), NumericUpDown).Value
        Next
    End Sub

End Module
