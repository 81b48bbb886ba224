''' <summary>
''' Builds one row or column of NumericUpDown controls inside a GroupBox and keeps references in the
''' public Collections, which are 1-based. Only Angle and Rpm boxes redraw the charts on change;
''' edits to Tps, Temp and Oil boxes do not.
''' </summary>
Public Class ClassDrawIgnMap
    ' class containing sets of dimensions of the components of the visual app that will be drawn

    Const componentWidth As Integer = 52    ' for custom control init
    Const componentHeight As Integer = 20   ' for custom control init
    Const componentSpacer As Integer = 0    ' for custom control init

    ' collections holding references to controls drawn with this class, this is available to app
    Public Rpm As New Collection
    Public Angle As New Collection
    Public Oil As New Collection
    Public Tps As New Collection
    Public Temp As New Collection
    Public txt As New Collection

    ''' <summary>
    ''' Adds a row of angle boxes, 0 to 85 degrees in 0.1 steps, each preset to 15. A "deg" label
    ''' follows the last box: 20 boxes from left 0 put it at 1040.
    ''' </summary>
    Public Sub DrawIgnAngle(ByVal forma As GroupBox, ByVal left As Integer, ByVal top As Integer, ByVal NrOfControls As Integer)
        ' Create image of computer control
        Dim i As Integer

        For i = 0 To NrOfControls - 1
            Dim num As New NumericUpDown

            ' Initiate instance of control
            num.TextAlign = HorizontalAlignment.Center
            num.Font = New Font(0, 8)
            num.Increment = New Decimal(0.1)
            num.Maximum = New Decimal(85)
            num.Minimum = 0
            num.DecimalPlaces = 1
            num.Width = componentWidth
            num.Height = componentHeight
            num.Left = left + i * componentWidth
            num.Top = top
            num.BorderStyle = BorderStyle.None
            ' Value is set before the ValueChanged handler is attached, so building a row does not
            ' call DrawChart. DrawChart needs all twenty boxes in every collection and would throw
            ' while rows are still being built.
            num.Value = New Decimal(15)

            Angle.Add(num)

            ' add control to the form and make it visible.
            forma.Controls.Add(num)


            ' Attach the value change event handler.
            AddHandler num.ValueChanged, AddressOf angleChange
        Next


        ' calculate and place spacing text. 
        Dim label1 As New Label
        label1.Top = top
        label1.Left = left + NrOfControls * (componentWidth)
        label1.Font = New Font(0, 8)
        label1.Width = 30
        label1.Height = 13
        label1.Text = "deg"

        txt.Add(label1)
        forma.Controls.Add(label1)

    End Sub

    ''' <summary>
    ''' Adds a row of RPM boxes, 500 to 20000 in steps of 10. The presets run 1000, 2000 and so on,
    ''' so a NrOfControls above 20 gives a preset above Maximum and setting Value throws.
    ''' </summary>
    Public Sub DrawIgnRpm(ByVal forma As GroupBox, ByVal left As Integer, ByVal top As Integer, ByVal NrOfControls As Integer)
        ' Create image of computer control
        Dim i As Integer

        For i = 0 To NrOfControls - 1
            Dim num As New NumericUpDown

            ' Initiate instance of control
            num.TextAlign = HorizontalAlignment.Center
            num.Font = New Font(0, 8)
            num.Increment = New Decimal(10)
            ' Maximum is raised before Value is set, because the default Maximum of 100 would
            ' reject the presets of 1000 and up.
            num.Maximum = New Decimal(20000)
            num.Minimum = New Decimal(500)
            num.Width = componentWidth
            num.Height = componentHeight
            num.Left = left + i * componentWidth
            num.Top = top
            num.BorderStyle = BorderStyle.None
            ' As with the angle row, the handler is attached only after this, so creating the row
            ' causes no redraw.
            num.Value = New Decimal(1000 + i * 1000)

            Rpm.Add(num)

            ' add control to the form and make it visible.
            forma.Controls.Add(num)


            ' Attach the value change event handler.
            AddHandler num.ValueChanged, AddressOf RpmChange
        Next
        ' calculate and place spacing text. 
        Dim label1 As New Label
        label1.Top = top
        label1.Left = left + NrOfControls * (componentWidth)
        label1.Font = New Font(0, 8)
        label1.Width = 35
        label1.Height = 13
        label1.Text = "RPM"

        forma.Controls.Add(label1)

    End Sub

    ''' <summary>
    ''' Builds a vertical column filled bottom-up: with 5 boxes, i = 0 sits at top + 72 and i = 4 at
    ''' top. The 18 px pitch against a height of 20 makes neighbours overlap by 2 px. Only the first
    ''' five boxes get presets.
    ''' </summary>
    Public Sub DrawIgnTps(ByVal forma As GroupBox, ByVal left As Integer, ByVal top As Integer, ByVal NrOfControls As Integer)
        ' Creates image of computer control 

        Dim i As Integer

        For i = 0 To NrOfControls - 1
            Dim num As New NumericUpDown

            ' Initiate instance of control
            num.TextAlign = HorizontalAlignment.Center
            num.Font = New Font(0, 8)
            num.Increment = New Decimal(1)
            num.Maximum = New Decimal(100)
            num.Minimum = New Decimal(0)
            num.Width = 44
            num.Height = componentHeight
            num.Left = left
            num.Top = top + (NrOfControls - 1) * 18 - i * 18
            num.BorderStyle = BorderStyle.None
            If i = 0 Then num.Value = New Decimal(0)
            If i = 1 Then num.Value = New Decimal(5)
            If i = 2 Then num.Value = New Decimal(15)
            If i = 3 Then num.Value = New Decimal(50)
            If i = 4 Then num.Value = New Decimal(100)

            Tps.Add(num)

            ' add control to the form and make it visible.
            forma.Controls.Add(num)

        Next i

        ' The label sits 15 px above the column and gets no text here. txt is the only reference
        ' this class keeps to it.
        Dim label1 As New Label
        label1.Top = top - componentHeight + 5
        label1.Left = left - 2
        label1.Font = New Font(0, 8)
        label1.Width = 50
        label1.Height = 13

        txt.Add(label1)
        forma.Controls.Add(label1)


    End Sub

    ''' <summary>
    ''' Horizontal counterpart of DrawIgnTps with the same presets, adding to the same Tps
    ''' collection.
    ''' </summary>
    Public Sub DrawHorizontalTps(ByVal forma As GroupBox, ByVal left As Integer, ByVal top As Integer, ByVal NrOfControls As Integer)
        ' Creates image of computer control 

        Dim i As Integer

        For i = 0 To NrOfControls - 1
            Dim num As New NumericUpDown

            ' Initiate instance of control
            num.TextAlign = HorizontalAlignment.Center
            num.Font = New Font(0, 8)
            num.Increment = New Decimal(1)
            num.Maximum = New Decimal(100)
            num.Minimum = New Decimal(0)
            num.Width = componentWidth
            num.Height = componentHeight
            num.Left = left + i * componentWidth
            num.Top = top
            num.BorderStyle = BorderStyle.None
            If i = 0 Then num.Value = New Decimal(0)
            If i = 1 Then num.Value = New Decimal(5)
            If i = 2 Then num.Value = New Decimal(15)
            If i = 3 Then num.Value = New Decimal(50)
            If i = 4 Then num.Value = New Decimal(100)

            Tps.Add(num)

            ' add control to the form and make it visible.
            forma.Controls.Add(num)


        Next i
        ' calculate and place spacing text.
        Dim label1 As New Label
        label1.Top = top
        label1.Left = left + NrOfControls * (componentWidth)
        label1.Font = New Font(0, 8)
        label1.Width = 50
        label1.Height = 13
        label1.Text = "TPS[%]"

        forma.Controls.Add(label1)

    End Sub

    ''' <summary>
    ''' Read-only TPS column with the same layout and presets as DrawIgnTps, but with editing
    ''' disabled.
    ''' </summary>
    Public Sub DrawTpsBox(ByVal forma As GroupBox, ByVal left As Integer, ByVal top As Integer, ByVal NrOfControls As Integer)
        ' Creates image of computer control 

        Dim i As Integer

        For i = 0 To NrOfControls - 1
            Dim num As New NumericUpDown

            ' Initiate instance of control
            num.TextAlign = HorizontalAlignment.Center
            num.Font = New Font(0, 8)
            num.Increment = New Decimal(1)
            num.Maximum = New Decimal(100)
            num.Minimum = New Decimal(0)
            num.Width = 44
            num.Height = componentHeight
            num.Left = left
            num.Top = top + (NrOfControls - 1) * 18 - i * 18
            num.BorderStyle = BorderStyle.None
            If i = 0 Then num.Value = New Decimal(0)
            If i = 1 Then num.Value = New Decimal(5)
            If i = 2 Then num.Value = New Decimal(15)
            If i = 3 Then num.Value = New Decimal(50)
            If i = 4 Then num.Value = New Decimal(100)
            num.Enabled = False ' disable arrows
            num.Controls(0).Hide() ' disable Up Down elevator

            Tps.Add(num)

            ' add control to the form and make it visible.
            forma.Controls.Add(num)


        Next i
        ' calculate and place spacing text.
        Dim label1 As New Label
        ' The label goes below the column: with 5 boxes it lands at top + 110, under the last box,
        ' which ends at top + 92.
        label1.Top = top + NrOfControls * 22
        label1.Left = left - 2
        label1.Font = New Font(0, 8)
        label1.Width = 50
        label1.Height = 13
        label1.Text = "TPS[%]"

        forma.Controls.Add(label1)

    End Sub

    ''' <summary>
    ''' Row of temperature boxes, 20 to 100 °C. Only the first eight get presets.
    ''' </summary>
    Public Sub DrawTemp(ByVal forma As GroupBox, ByVal left As Integer, ByVal top As Integer, ByVal NrOfControls As Integer)
        ' Creates image of computer control 

        Dim i As Integer

        For i = 0 To NrOfControls - 1
            Dim num As New NumericUpDown

            ' Initiate instance of control
            num.TextAlign = HorizontalAlignment.Center
            num.Font = New Font(0, 8)
            num.Increment = New Decimal(1)
            num.Maximum = New Decimal(100)
            num.Minimum = New Decimal(20)
            num.Width = componentWidth
            num.Height = componentHeight
            num.Left = left + i * componentWidth
            num.Top = top
            num.BorderStyle = BorderStyle.None
            If i = 0 Then num.Value = New Decimal(20)
            If i = 1 Then num.Value = New Decimal(30)
            If i = 2 Then num.Value = New Decimal(40)
            If i = 3 Then num.Value = New Decimal(50)
            If i = 4 Then num.Value = New Decimal(60)
            If i = 5 Then num.Value = New Decimal(65)
            If i = 6 Then num.Value = New Decimal(70)
            If i = 7 Then num.Value = New Decimal(100)

            ' add control to the collections
            Temp.Add(num)

            ' add control to the form and make it visible.
            forma.Controls.Add(num)


        Next i
        ' calculate and place spacing text.
        Dim label1 As New Label
        label1.Top = top
        label1.Left = left + NrOfControls * (componentWidth)
        label1.Font = New Font(0, 8)
        label1.Width = 35
        label1.Height = 13
        label1.Text = "°C"

        forma.Controls.Add(label1)

    End Sub

    ''' <summary>
    ''' Row of boxes from 80 to 10000 in steps of 1, all preset to 2000, followed by an "ms" label.
    ''' </summary>
    Public Sub DrawOil(ByVal forma As GroupBox, ByVal left As Integer, ByVal top As Integer, ByVal NrOfControls As Integer)
        ' Creates image of computer control 

        Dim i As Integer

        For i = 0 To NrOfControls - 1
            Dim num As New NumericUpDown

            ' Initiate instance of control
            num.TextAlign = HorizontalAlignment.Center
            num.Font = New Font(0, 8)
            num.Increment = 1
            ' Maximum must be raised before Value is set to 2000, because the default Maximum is
            ' 100.
            num.Maximum = New Decimal(10000)
            num.Minimum = New Decimal(80)
            num.Width = componentWidth
            num.Height = componentHeight
            num.Left = left + i * componentWidth
            num.Top = top
            num.BorderStyle = BorderStyle.None
            num.Value = 2000

            ' add control to the collections
            Oil.Add(num)

            ' add control to the form and make it visible.
            forma.Controls.Add(num)

        Next i
        ' calculate and place spacing text.
        Dim label1 As New Label
        label1.Top = top
        label1.Left = left + NrOfControls * (componentWidth)
        label1.Font = New Font(0, 8)
        label1.Width = 35
        label1.Height = 13
        label1.Text = "ms"

        forma.Controls.Add(label1)

    End Sub

    ''' <summary>
    ''' Numbers the columns 1 to NrOfControls at the same 52 px pitch as the rows, so each number
    ''' lines up with a box.
    ''' </summary>
    Public Sub DrawPointLabel(ByVal forma As GroupBox, ByVal left As Integer, ByVal top As Integer, ByVal NrOfControls As Integer)
        ' Creates the point number labels
        Dim i As Integer
        For i = 0 To NrOfControls - 1
            Dim labelNumber As New Label

            ' Initiate instance of label's
            labelNumber.Font = New Font(0, 8)
            labelNumber.Width = componentWidth
            labelNumber.Height = 13
            labelNumber.Left = left + i * componentWidth
            labelNumber.Top = top
            labelNumber.TextAlign = ContentAlignment.MiddleCenter
            labelNumber.Text = CStr(i + 1)

            ' add control to the form and make it visible.
            forma.Controls.Add(labelNumber)

        Next i

    End Sub

    ''' <summary>
    ''' Any change redraws all six curves on both charts, including every step while a spin button
    ''' is held.
    ''' </summary>
    Private Sub RpmChange(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Event for change of value in control that involves drawing charts
        DrawChart()
    End Sub

    Private Sub angleChange(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Event for change of value in control that involves drawing charts
        DrawChart()
    End Sub



End Class
