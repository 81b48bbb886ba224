' Sets up two ignition-map charts on Form1 and redraws them from the NumericUpDown controls that
' ClassDrawIgnMap creates. ChartInit styles both chart areas the same way and gives each chart
' three fast-line series named "Ch 1" to "Ch 3", adding the second and third series itself.
' DrawChart reads 20 RPM breakpoints per chart as the X values and 20 angle values per channel as
' the Y values, pads both ends, and binds each channel to its series. ChartInit must run before
' DrawChart, because DrawChart indexes Series(1) and Series(2). The ValueChanged handlers in
' ClassDrawIgnMap call DrawChart on every RPM or angle edit.
Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms.DataVisualization.Charting

Module ChartMod

    Public Sub ChartInit()
        '======================Chart 1 init ===================================

        Form1.ChartMap1.ChartAreas(0).Position.X = 0
        Form1.ChartMap1.ChartAreas(0).Position.Y = 0
        ' Chart area position values are percentages of the chart control. With X and Y at 0, the
        ' plot fills 95% of the height and 80% of the width, leaving a strip free on the right.
        Form1.ChartMap1.ChartAreas(0).Position.Height = 95
        Form1.ChartMap1.ChartAreas(0).Position.Width = 80

        ' Grid lines fall every 500 on X, but labels appear only every 1000, so every second grid
        ' line carries a label. The Y axis uses the same 1:2 ratio, with lines every 2.5 and
        ' labels every 5.
        Form1.ChartMap1.ChartAreas(0).AxisX.Interval = 500
        Form1.ChartMap1.ChartAreas(0).AxisX.LabelStyle.Interval = 1000
        Form1.ChartMap1.ChartAreas(0).AxisX.LineWidth = 2

        Form1.ChartMap1.ChartAreas(0).AxisX.MajorGrid.LineColor = Drawing.Color.Silver
        Form1.ChartMap1.ChartAreas(0).AxisX.MajorGrid.LineDashStyle = DataVisualization.Charting.ChartDashStyle.Dot

        Form1.ChartMap1.ChartAreas(0).AxisY.Interval = 2.5
        Form1.ChartMap1.ChartAreas(0).AxisY.LabelStyle.Interval = 5
        Form1.ChartMap1.ChartAreas(0).AxisY.LineWidth = 2

        Form1.ChartMap1.ChartAreas(0).AxisY.MajorGrid.LineDashStyle = DataVisualization.Charting.ChartDashStyle.Dot
        Form1.ChartMap1.ChartAreas(0).AxisY.MajorGrid.LineColor = Drawing.Color.Silver

        Form1.ChartMap1.ChartAreas(0).Area3DStyle.IsRightAngleAxes = True

        ' The first series is renamed so that all three series can be addressed by name.
        ' Series.Add rejects a name that already exists, so this setup should run only once per
        ' chart.
        Form1.ChartMap1.Series(0).Name = "Ch 1"
        Form1.ChartMap1.Series("Ch 1").ChartType = SeriesChartType.FastLine
        Form1.ChartMap1.Series("Ch 1").BorderWidth = 2
        ' An alpha of 180 out of 255 keeps overlapping channel lines partly see-through.
        Form1.ChartMap1.Series("Ch 1").Color = Drawing.Color.FromArgb(180, Drawing.Color.Red)

        Form1.ChartMap1.Series.Add("Ch 2")
        Form1.ChartMap1.Series("Ch 2").ChartType = SeriesChartType.FastLine
        Form1.ChartMap1.Series("Ch 2").BorderWidth = 2
        Form1.ChartMap1.Series("Ch 2").Color = Drawing.Color.FromArgb(180, Drawing.Color.Blue)

        Form1.ChartMap1.Series.Add("Ch 3")
        Form1.ChartMap1.Series("Ch 3").ChartType = SeriesChartType.FastLine
        Form1.ChartMap1.Series("Ch 3").BorderWidth = 2
        Form1.ChartMap1.Series("Ch 3").Color = Drawing.Color.FromArgb(180, Drawing.Color.Green)

        '==============================================================================================
        '== Chart 2 init

        Form1.ChartMap2.ChartAreas(0).Position.X = 0
        ' Chart 2 repeats the chart 1 settings line for line, so keep both blocks in step if the
        ' two maps should look alike.
        Form1.ChartMap2.ChartAreas(0).Position.Y = 0
        Form1.ChartMap2.ChartAreas(0).Position.Height = 95
        Form1.ChartMap2.ChartAreas(0).Position.Width = 80

        Form1.ChartMap2.ChartAreas(0).AxisX.Interval = 500
        Form1.ChartMap2.ChartAreas(0).AxisX.LabelStyle.Interval = 1000
        Form1.ChartMap2.ChartAreas(0).AxisX.LineWidth = 2

        Form1.ChartMap2.ChartAreas(0).AxisX.MajorGrid.LineColor = Drawing.Color.Silver
        Form1.ChartMap2.ChartAreas(0).AxisX.MajorGrid.LineDashStyle = DataVisualization.Charting.ChartDashStyle.Dot

        Form1.ChartMap2.ChartAreas(0).AxisY.Interval = 2.5
        Form1.ChartMap2.ChartAreas(0).AxisY.LabelStyle.Interval = 5
        Form1.ChartMap2.ChartAreas(0).AxisY.LineWidth = 2

        Form1.ChartMap2.ChartAreas(0).AxisY.MajorGrid.LineDashStyle = DataVisualization.Charting.ChartDashStyle.Dot
        Form1.ChartMap2.ChartAreas(0).AxisY.MajorGrid.LineColor = Drawing.Color.Silver

        Form1.ChartMap2.ChartAreas(0).Area3DStyle.IsRightAngleAxes = True


        Form1.ChartMap2.Series(0).Name = "Ch 1"
        Form1.ChartMap2.Series("Ch 1").ChartType = SeriesChartType.FastLine
        Form1.ChartMap2.Series("Ch 1").BorderWidth = 2
        Form1.ChartMap2.Series("Ch 1").Color = Drawing.Color.FromArgb(180, Drawing.Color.Red)

        Form1.ChartMap2.Series.Add("Ch 2")
        Form1.ChartMap2.Series("Ch 2").ChartType = SeriesChartType.FastLine
        Form1.ChartMap2.Series("Ch 2").BorderWidth = 2
        Form1.ChartMap2.Series("Ch 2").Color = Drawing.Color.FromArgb(180, Drawing.Color.Blue)

        Form1.ChartMap2.Series.Add("Ch 3")
        Form1.ChartMap2.Series("Ch 3").ChartType = SeriesChartType.FastLine
        Form1.ChartMap2.Series("Ch 3").BorderWidth = 2
        Form1.ChartMap2.Series("Ch 3").Color = Drawing.Color.FromArgb(180, Drawing.Color.Green)
    End Sub

    ''' <summary>
    ''' Rebuilds all six series from the current control values. Each chart gets one X array shared
    ''' by its three channels, while the Y array is refilled before each DataBindXY call.
    ''' </summary>
    Public Sub DrawChart()
        Dim coll As ClassDrawIgnMap
        Dim num As NumericUpDown
        ' Both arrays hold 22 points. Indices 1 to 20 come from the controls, and indices 0 and 21
        ' are padding points at the two ends.
        Dim Ydata(21) As Decimal
        Dim Xdata(21) As UInt16
        '=========================================================================================================
        coll = Form1.Ign1Rpm
        ' VB Collection items are 1-based, so indices 1 to 20 read the first 20 controls added.
        ' The collection needs at least 20 items.
        For index As Byte = 1 To 20
            num = coll.Rpm(index)
            ' RPM controls allow values from 500 to 20000 with no decimals, so the value fits a
            ' UInt16 without loss.
            Xdata(index) = Convert.ToUInt16(num.Value)
        Next
        Xdata(0) = 0
        ' The last padding point sits 500 past the final breakpoint. With the default values 1000
        ' to 20000, it lands at 20500.
        Xdata(21) = Xdata(20) + 500
        Form1.ChartMap1.ChartAreas(0).AxisX.Minimum = Xdata(0)
        ' The axis maximum equals Xdata(21), so the padding point sits exactly on the right edge.
        ' The axis starts at 0.
        Form1.ChartMap1.ChartAreas(0).AxisX.Maximum = Xdata(20) + 500

        coll = Form1.Ign1AngleCh1
        For index As Byte = 1 To 20
            num = coll.Angle(index)
            Ydata(index) = num.Value
        Next
        ' Copying the first and last angles into the padding points draws a flat line from 0 RPM
        ' to the first breakpoint and past the last one. For example, with all angles at the
        ' default of 15, the result is one flat line at 15.
        Ydata(0) = Ydata(1)
        Ydata(21) = Ydata(20)
        ' Series indices 0, 1 and 2 are "Ch 1", "Ch 2" and "Ch 3", in the order ChartInit created
        ' them.
        Form1.ChartMap1.Series(0).Points.DataBindXY(Xdata, Ydata)

        coll = Form1.Ign1AngleCh2
        For index As Byte = 1 To 20
            num = coll.Angle(index)
            Ydata(index) = num.Value
        Next
        Ydata(0) = Ydata(1)
        Ydata(21) = Ydata(20)
        Form1.ChartMap1.Series(1).Points.DataBindXY(Xdata, Ydata)

        coll = Form1.Ign1AngleCh3
        For index As Byte = 1 To 20
            num = coll.Angle(index)
            Ydata(index) = num.Value
        Next
        Ydata(0) = Ydata(1)
        Ydata(21) = Ydata(20)
        Form1.ChartMap1.Series(2).Points.DataBindXY(Xdata, Ydata)

        '===================================================================================

        coll = Form1.Ign2Rpm
        ' The second map takes its own RPM breakpoints from Ign2Rpm, so its X axis is independent
        ' of chart 1.
        For index As Byte = 1 To 20
            num = coll.Rpm(index)
            Xdata(index) = Convert.ToUInt16(num.Value)
        Next
        Xdata(0) = 0
        Xdata(21) = Xdata(20) + 500
        Form1.ChartMap2.ChartAreas(0).AxisX.Minimum = Xdata(0)
        Form1.ChartMap2.ChartAreas(0).AxisX.Maximum = Xdata(20) + 500

        coll = Form1.Ign2AngleCh1
        For index As Byte = 1 To 20
            num = coll.Angle(index)
            Ydata(index) = num.Value
        Next
        Ydata(0) = Ydata(1)
        Ydata(21) = Ydata(20)
        Form1.ChartMap2.Series(0).Points.DataBindXY(Xdata, Ydata)

        coll = Form1.Ign2AngleCh2
        For index As Byte = 1 To 20
            num = coll.Angle(index)
            Ydata(index) = num.Value
        Next
        Ydata(0) = Ydata(1)
        Ydata(21) = Ydata(20)
        Form1.ChartMap2.Series(1).Points.DataBindXY(Xdata, Ydata)

        coll = Form1.Ign2AngleCh3
        For index As Byte = 1 To 20
            num = coll.Angle(index)
            Ydata(index) = num.Value
        Next
        Ydata(0) = Ydata(1)
        Ydata(21) = Ydata(20)
        ' Channel 3 of map 2 is bound last, with the same padding rule as every other channel.
        Form1.ChartMap2.Series(2).Points.DataBindXY(Xdata, Ydata)



    End Sub
End Module
