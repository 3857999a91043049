''' <summary>
''' Keeps a list of up to ten electrical loads. For each load it works out the amp-hours and
''' watt-hours per day for every month, and it spreads the load's current over the 24 hours of a
''' typical day. DARKNESS is called from the form's Load handler and fills sunrise_set from Form1's
''' latitude and typical days; every profile except the 24-hour spread reads that table. The add,
''' edit and delete handlers write the shared Loadd and LoadName arrays and then call
''' updateDataGridView1, which zeroes and rebuilds all derived values, redraws both grids and has
''' Form1 refresh its own grid. FreezeChanges is set around control updates made by code, so the
''' change handlers do not react to them.
''' </summary>
Public Class FormLoads
    Dim ARG As Double, ARG1 As Double, LAT As Double, LONGI As Double, X As Double, EXTRR As Double, aval As Double
    Dim TSTAR As Double, AAA As Double, BBB As Double, W As Double, RATIO As Double, RATIO2 As Double, ETR As Double
    Dim HKT As Double, DIFF As Double, HOURAN As Double
    ''' <summary>
    ''' LOADMISC(1) is the number of loads in the list; a new load takes the next number.
    ''' </summary>
    Dim LOADMISC(6) As Single
    Dim Tlat As Single, Dec As Single, CO As Single, SunSet As Single, Rise As Single, WS As Single
    Dim C As Single, SunUp As Single, SunDown As Single, Hr_Fract As Single
    ''' <summary>
    ''' Per month: (0) hours of darkness, (1) the clock hour holding sunrise, (2) the daylit
    ''' fraction of that hour, (3) the first fully daylit hour, (4) the clock hour holding sunset,
    ''' (5) its daylit fraction, (6) the first fully dark hour after sunset.
    ''' </summary>
    Dim sunrise_set(12, 6)
    ''' <summary>
    ''' Per month: (1) the count of whole hours flagged daylit in NIGHT, (2) the sunrise time and
    ''' (3) the sunset time, both in decimal hours.
    ''' </summary>
    Dim DAY_HR(12, 3)
    ''' <summary>
    ''' NIGHT(month, hour + 5) is 1 for a daylit hour and 0 otherwise; DAY(month) is the day length
    ''' in hours.
    ''' </summary>
    Dim N_DARK(12, 15) As Single, NIGHT(12, 29) As Single, DAY(12) As Single
    ''' <summary>
    ''' Indexed as (load, month, slot). Loads use 1 to 10, load 0 holds the monthly totals in slots
    ''' 2 and 3, and load 11 holds the hourly amps summed over all loads. For months 1 to 12, slot 1
    ''' is the hours of use, slot 2 the watt-hours per day, slot 3 the amp-hours per day, and slot H
    ''' + 4 the amps in hour H. Month 13 holds the entered values: 1 hours per day, 2 watts, 3 amps,
    ''' 4 the profile number.
    ''' </summary>
    Public Shared Loadd(17, 14, 29) As Single
    ''' <summary>
    ''' Per load: (1) the name, (2) "AC" or "DC", (3) the hours text as typed, where "m" means the
    ''' hours were entered month by month.
    ''' </summary>
    Public Shared LoadName(20, 3) As String
    ''' <summary>
    ''' While this is 1 the change handlers return at once, so code can set controls without
    ''' starting a recalculation or clearing a grid.
    ''' </summary>
    Dim FreezeChanges As Integer
    Dim EditRow As Integer
    Dim Load_del As String
    ''' <summary>
    ''' Holds, as text, the load number from the Load # cell of the last clicked row; Button3,
    ''' Button4 and Button6 act on it.
    ''' </summary>
    Dim RowClick As String
    ''' <summary>
    ''' Per load, the profile index plus the profile and AC/DC items, kept so Button3 can put a load
    ''' back into the inputs; selectedItem(0, 1) is the profile shown when the form opened.
    ''' </summary>
    Dim selectedIndex(10) As Integer
    Dim selectedItem(10, 2)

    ''' <summary>
    ''' Starts with no loads and builds the sun table once. The edit and delete controls stay hidden
    ''' until a row is clicked, and the gold back colour marks the voltage box as the first input.
    ''' </summary>
    Private Sub FormLoads_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LOADMISC(1) = 0
        Label14.Text = ""
        DataGridView20.Hide()
        DARKNESS()
        ComboBox2.BackColor = Color.Gold
        ' The opening profile item is kept so Button2 can set the selector back to it after each
        ' add.
        selectedItem(0, 1) = ComboBox3.SelectedItem
        Button3.Hide()
        Button4.Hide()
        TextBox10.Hide()

    End Sub
    ''' <summary>
    ''' For each month's typical day at Form1's latitude, works out the day length and the sunrise
    ''' and sunset times around solar noon, then the sunrise_set table that the hourly profiles use.
    ''' </summary>
    Sub DARKNESS()
        Tlat = Form1.Insol1TX(5)
        C = Math.PI / 180
        For I = 1 To 12
            ' ARG is the sine of the declination, and the cosine term peaks when the typical day
            ' is 173. The clamps keep Asin inside its domain if rounding pushes ARG past 1.
            ARG = 0.39795 * Math.Cos(0.98563 * (Form1.TYPDAY(I) - 173) * Math.PI / 180)
            If (ARG > 1) Then ARG = 1
            If (ARG < -1) Then ARG = -1
            'DECLINATION
            Dec = Math.Asin(ARG)
            ' This is the cosine of the sunset hour angle. A magnitude above 1 means the sun
            ' neither sets nor rises that day: below -1 it stays up, above 1 it stays down.
            CO = -Math.Tan(C * Tlat) * Math.Tan(Dec)
            If (1 - (CO * CO)) < 0 Then
                ' Polar cases: the sun is up for the 12 hours either side of noon, or not at all.
                SunSet = If(CO < 0, 12, 0)
                Rise = 12 - SunSet
            Else
                ' This is Acos(CO) written with Atan and given in degrees: the sunset hour angle.
                ' Dividing by 15 degrees per hour gives the hours from noon to sunset; CO = 0
                ' gives 90 degrees and a 6-hour half day.
                WS = (-(Math.Atan(CO / Math.Sqrt(1 - (CO * CO)))) + (Math.PI / 2)) / C
                SunSet = WS / 15
                Rise = 12 - SunSet
            End If
            ' Since Rise = 12 - SunSet, this equals 2 * SunSet, the day length, and SunUp and
            ' SunDown fall symmetrically about noon. Example: DAY = 12 gives SunUp 6 and SunDown
            ' 18.
            DAY(I) = SunSet + 12 - Rise
            SunUp = 12 - DAY(I) / 2
            SunDown = 12 + DAY(I) / 2
            DAY_HR(I, 1) = 0
            DAY_HR(I, 2) = SunUp
            DAY_HR(I, 3) = SunDown

            ' Flags each clock hour from 1 to 24 as daylit if it is at or after sunrise (morning)
            ' or at or before sunset (afternoon), and counts those hours. With SunUp 6 and SunDown
            ' 18 that is hours 6 to 18, 13 in all.
            For G = 1 To 12
                If G >= SunUp Then
                    NIGHT(I, G + 5) = 1
                    DAY_HR(I, 1) = DAY_HR(I, 1) + 1
                Else
                    NIGHT(I, G + 5) = 0
                End If
            Next
            For G = 13 To 24
                If G <= SunDown Then
                    NIGHT(I, G + 5) = 1
                    DAY_HR(I, 1) = DAY_HR(I, 1) + 1
                Else
                    NIGHT(I, G + 5) = 0
                End If
            Next
            ' 2 * SunUp equals 24 - DAY, the hours of darkness. Example: SunUp 6.25 and SunDown
            ' 17.75 give 12.5, 6, 0.75, 7, 17, 0.75 and 18 in columns 0 to 6; daylight is 0.75 +
            ' 10 full hours + 0.75 = 11.5.
            sunrise_set(I, 0) = 2 * SunUp
            sunrise_set(I, 1) = Int(SunUp)
            sunrise_set(I, 2) = 1 - (SunUp - Int(SunUp))
            sunrise_set(I, 3) = Int(SunUp) + 1
            sunrise_set(I, 4) = Int(SunDown)
            sunrise_set(I, 5) = (SunDown - Int(SunDown))
            sunrise_set(I, 6) = Int(SunDown) + 1
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hiding keeps this form and its load list for the next time it is shown.
        Me.Hide()
        Form1.Show()
    End Sub

    ''' <summary>
    ''' Stores the inputs as a new load with number LOADMISC(1) + 1, recomputes everything and
    ''' clears the inputs for the next load.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Button3.Hide()
        Button4.Hide()
        TextBox10.Hide()
        FreezeChanges = 1
        LOADMISC(1) = LOADMISC(1) + 1
        LoadName(LOADMISC(1), 1) = TextBox1.Text
        LoadName(LOADMISC(1), 2) = ComboBox4.Text
        LoadName(LOADMISC(1), 3) = TextBox4.Text
        ' TextBox2 holds amps and TextBox3 holds watts; their TextChanged handlers keep the two in
        ' step.
        Loadd(LOADMISC(1), 13, 3) = Val(TextBox2.Text)
        Loadd(LOADMISC(1), 13, 2) = Val(TextBox3.Text)
        ' Val gives 0 for text it cannot read, so "Auto" or "m" in TextBox4 stores 0 hours here.
        Loadd(LOADMISC(1), 13, 1) = Val(TextBox4.Text)
        ' The profile number, 1 to 5, follows the selector order and chooses the branch taken in
        ' updateDataGridView1.
        Loadd(LOADMISC(1), 13, 4) = ComboBox3.SelectedIndex + 1

        selectedIndex(LOADMISC(1)) = ComboBox3.SelectedIndex
        selectedItem(LOADMISC(1), 1) = ComboBox3.SelectedItem
        selectedItem(LOADMISC(1), 2) = ComboBox4.SelectedItem

        ' For "m" the hours come from rows 1 to 12 of DataGridView20, because row 0 is the heading
        ' row added by TextBox4's handler. Otherwise every month gets the same hours, so the
        ' profiles can read slot 1 the same way in both cases.
        If LCase(LoadName(LOADMISC(1), 3)) = "m" Then
            DataGridView1.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithoutHeaderText
            For I = 1 To 12
                Loadd(LOADMISC(1), I, 1) = Val(DataGridView20.Rows.Item(I).Cells.Item(1).Value)
            Next
        Else
            For I = 1 To 12
                Loadd(LOADMISC(1), I, 1) = Loadd(LOADMISC(1), 13, 1)
            Next
        End If
        ' updateDataGridView1 ends with FreezeChanges = 0, so the form is frozen again before the
        ' inputs are cleared; the TextBox4 handler would otherwise empty the monthly summary.
        updateDataGridView1()
        FreezeChanges = 1
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        ComboBox3.SelectedIndex = 0
        ComboBox4.SelectedIndex = 0

        ' Sets the selector back to the profile that was shown when the form opened.
        ComboBox3.SelectedItem = selectedItem(0, 1)
        FreezeChanges = 0
    End Sub

    ''' <summary>
    ''' Sets Form1's system voltage, which the DC amps-to-watts conversion and Button8 use, and
    ''' moves the gold highlight on to the load name box.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If FreezeChanges = 1 Then Exit Sub
        Form1.NomVolt = Val(ComboBox2.SelectedItem)
        ComboBox2.BackColor = Color.White
        TextBox1.BackColor = Color.Gold
        Form1.Label41.Text = "Nominal System Battery Volts= " & Str(Form1.NomVolt)

    End Sub

    ''' <summary>
    ''' Shows or hides the hours grid for the chosen profile. Profiles 2 and 4 take their hours from
    ''' the sun table, so the grid lists them and TextBox4 is set to "Auto"; the freeze stops
    ''' TextBox4's handler from clearing the grid that was just filled.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        If FreezeChanges = 1 Then Exit Sub
        Dim SEL As Integer
        SEL = ComboBox3.SelectedIndex + 1
        FreezeChanges = 1
        Select Case SEL
            Case 1, 3, 5
                'NO PREDEFINED HOURS NEEDED FOR THESE
                If LCase(TextBox4.Text) = "m" Then
                Else
                    ' Profiles 1, 3 and 5 use entered hours, so a monthly grid being filled in
                    ' ("m") stays on screen.
                    DataGridView20.Hide()
                    Label14.Hide()
                End If
            Case 2
                DataGridView20.Show()
                updateDataGridView2()
                Label14.Text = "Calculated Daylight Hours"
                TextBox4.Text = "Auto"
            Case 4
                Label14.Text = "Calculated Darkness Hours"
                DataGridView20.Show()
                updateDataGridView2()
                TextBox4.Text = "Auto"
        End Select

        FreezeChanges = 0
    End Sub

    ''' <summary>
    ''' Records the AC/DC choice in the slot the next added load will take; Button2 writes
    ''' ComboBox4.Text there again when the load is added.
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        If FreezeChanges = 1 Then Exit Sub
        If ComboBox4.Text = "DC" Then
            LoadName(LOADMISC(1) + 1, 2) = "DC"
        Else
            LoadName(LOADMISC(1) + 1, 2) = "AC"
        End If

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Typing a name clears the gold highlight that the voltage selector set.
        TextBox1.BackColor = Color.White

    End Sub

    ''' <summary>
    ''' Amps typed here give watts in TextBox3: amps times Form1.NomVolt for DC, or times the number
    ''' in ComboBox1 for AC. Example: 2.5 A on a 12 V DC system shows 30.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        If FreezeChanges = 1 Then Exit Sub
        Dim LASTCHAR As String = Microsoft.VisualBasic.Right(TextBox2.Text, 1)
        ' A trailing decimal point leaves Val unchanged, so nothing is recomputed until the next
        ' digit.
        If LASTCHAR = "." Then Exit Sub
        ' The freeze stops TextBox3's handler from turning the new watts back into amps in the box
        ' being typed in.
        FreezeChanges = 1

        If ComboBox4.Text = "DC" Then
            TextBox3.Text = Format(Val(TextBox2.Text) * Form1.NomVolt, "####")
        Else
            TextBox3.Text = Str(Val(TextBox2.Text) * Val(ComboBox1.Text))
        End If
        FreezeChanges = 0
    End Sub

    ''' <summary>
    ''' The reverse of TextBox2's handler: watts divided by the DC or AC voltage give amps, shown to
    ''' two decimals. Example: 30 W at 12 V DC gives 2.5.
    ''' </summary>
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        If FreezeChanges = 1 Then Exit Sub
        Dim LASTCHAR As String = Microsoft.VisualBasic.Right(TextBox3.Text, 1)
        If LASTCHAR = "." Then Exit Sub

        FreezeChanges = 1

        If ComboBox4.Text = "DC" Then
            TextBox2.Text = Format(Val(TextBox3.Text) / Form1.NomVolt, "##.##")
        Else
            TextBox2.Text = Format(Val(TextBox3.Text) / Val(ComboBox1.Text), "##.##")
        End If
        FreezeChanges = 0

    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        If FreezeChanges = 1 Then Exit Sub
        If LCase(TextBox4.Text) = "m" Then
            DataGridView20.Show()
            Label14.Text = "Enter Monthly Hours"
            DataGridView20.Rows.Clear()
            DataGridView20.Rows.Add(New Object() {"Month", "Hours"})
            For I = 1 To 12
                DataGridView20.Rows.Add(New Object() {Form1.Names(72 + I), ""})
            Next
        Else
            DataGridView20.Rows.Clear()
        End If
    End Sub
    ''' <summary>
    ''' Recomputes every load from the stored inputs. It clears the totals and hourly slots, fills
    ''' each load's monthly amp-hours, watt-hours and hourly amps by its profile, adds them into
    ''' load 0 and load 11, and writes one grid row per load. Callers only need to update Loadd and
    ''' LoadName first.
    ''' </summary>
    Sub updateDataGridView1()
        Dim QTY As Integer, PROF As Integer, DayTotal As String

        ' RowCells(1..9) fills the grid columns in order: (6) the A-Hr/day and (7) the W-Hr/day.
        Dim RowCells(12) As String
        DataGridView1.Rows.Clear()
        For I = 1 To 12
            ' Totals are rebuilt from zero on each call, so an edited or deleted load leaves
            ' nothing behind. Slot 1 keeps the entered hours, and slots 2 and 3 of each load are
            ' overwritten below.
            Loadd(0, I, 1) = 0
            Loadd(0, I, 2) = 0
            Loadd(0, I, 3) = 0
            For K = 1 To 24
                Loadd(11, I, K + 4) = 0
                For J = 1 To 11
                    Loadd(J, I, K + 4) = 0
                Next J
            Next K
        Next I
        'CALCULATE TOTAL AH AMPS OF DAILY LOADS TO BE DISTRIBUTED OVER THE DAYS HOURS
        FreezeChanges = 1
        For QTY = 1 To LOADMISC(1)
            PROF = Loadd(QTY, 13, 4)
            Select Case PROF
                Case 1 'SPREAD OVER 24 HOURS
                    For J = 1 To 12
                        If LCase(LoadName(QTY, 3)) = "m" Then
                            Loadd(QTY, J, 3) = Loadd(QTY, J, 1) * Loadd(QTY, 13, 3)
                            Loadd(QTY, J, 2) = Loadd(QTY, J, 1) * Loadd(QTY, 13, 2)
                        Else
                            'USE ENTRIES IN THE LOADS COMAND
                            Loadd(QTY, J, 3) = Loadd(QTY, 13, 1) * Loadd(QTY, 13, 3)
                            Loadd(QTY, J, 2) = Loadd(QTY, 13, 1) * Loadd(QTY, 13, 2)
                        End If
                        Loadd(0, J, 3) = Loadd(0, J, 3) + Loadd(QTY, J, 3)
                        Loadd(0, J, 2) = Loadd(0, J, 2) + Loadd(QTY, J, 2)
                        ' Each hour gets amps times hours / 24, so the hourly amps add up to the
                        ' day's amp-hours. Example: 2 A for 6 hours gives 0.5 A in each of the 24
                        ' hours and 12 Ah per day.
                        Hr_Fract = Loadd(QTY, J, 1) / 24
                        For K = 1 To 24
                            Loadd(11, J, K + 4) = Loadd(11, J, K + 4) + (Loadd(QTY, 13, 3) * Hr_Fract)
                            Loadd(QTY, J, K + 4) = Loadd(QTY, 13, 3) * Hr_Fract
                        Next
                    Next J
                Case 2 ' 'DAYTIME AUTO
                    For J = 1 To 12
                        ' Daylight hours are 24 minus the darkness in column 0, so the amp-hours
                        ' follow the month's day length. Example: 12.5 hours of darkness and 2 A
                        ' give 23 Ah.
                        Loadd(QTY, J, 3) = Loadd(QTY, 13, 3) * (24 - sunrise_set(J, 0))
                        Loadd(QTY, J, 2) = Loadd(QTY, 13, 2) * (24 - sunrise_set(J, 0))
                        Loadd(0, J, 3) = Loadd(0, J, 3) + Loadd(QTY, J, 3)
                        Loadd(0, J, 2) = Loadd(0, J, 2) + Loadd(QTY, J, 2)
                        ' The sunrise and sunset hours get only their daylit fraction of the amps,
                        ' and the full hours between get full amps.
                        Loadd(11, J, sunrise_set(J, 1) + 4) = Loadd(11, J, sunrise_set(J, 1) + 4) + ((sunrise_set(J, 2)) * Loadd(QTY, 13, 3))
                        Loadd(QTY, J, sunrise_set(J, 1) + 4) = sunrise_set(J, 2) * Loadd(QTY, 13, 3)
                        ' The full daylit hours run from the first full hour up to the hour before
                        ' the sunset hour.
                        For K = sunrise_set(J, 3) To sunrise_set(J, 4) - 1
                            Loadd(11, J, K + 4) = Loadd(11, J, K + 4) + Loadd(QTY, 13, 3)
                            Loadd(QTY, J, K + 4) = Loadd(QTY, 13, 3)
                        Next
                        Loadd(11, J, sunrise_set(J, 4) + 4) = Loadd(11, J, sunrise_set(J, 4) + 4) + (sunrise_set(J, 5) * Loadd(QTY, 13, 3))
                        Loadd(QTY, J, sunrise_set(J, 4) + 4) = sunrise_set(J, 5) * Loadd(QTY, 13, 3)

                    Next J

                Case 3 'DAYTIME ONLY
                    For J = 1 To 12
                        If LCase(LoadName(QTY, 3)) = "m" Then
                            ' Hr_Fract is the share of the daylight the load runs, so the amps are
                            ' spread across every daylit hour, scaled to keep the same amp-hours.
                            ' Example: 3 A for 6 hours in 12 hours of daylight puts 1.5 A in each
                            ' daylit hour, 18 Ah in all.
                            Hr_Fract = Loadd(QTY, J, 1) / (24 - sunrise_set(J, 0))
                            Loadd(QTY, J, 3) = Loadd(QTY, J, 1) * Loadd(QTY, 13, 3)
                            Loadd(QTY, J, 2) = Loadd(QTY, J, 1) * Loadd(QTY, 13, 2)
                        Else
                            Hr_Fract = Loadd(QTY, 13, 1) / (24 - sunrise_set(J, 0))
                            Loadd(QTY, J, 3) = Loadd(QTY, 13, 1) * Loadd(QTY, 13, 3)
                            Loadd(QTY, J, 2) = Loadd(QTY, 13, 1) * Loadd(QTY, 13, 2)
                        End If
                        Loadd(0, J, 3) = Loadd(0, J, 3) + Loadd(QTY, J, 3)
                        Loadd(0, J, 2) = Loadd(0, J, 2) + Loadd(QTY, J, 2)
                        Loadd(11, J, sunrise_set(J, 1) + 4) = Loadd(11, J, sunrise_set(J, 1) + 4) + ((sunrise_set(J, 2) * Loadd(QTY, 13, 3)) * Hr_Fract)
                        Loadd(QTY, J, sunrise_set(J, 1) + 4) = (sunrise_set(J, 2) * Loadd(QTY, 13, 3)) * Hr_Fract
                        For K = sunrise_set(J, 3) To sunrise_set(J, 4) - 1
                            Loadd(11, J, K + 4) = Loadd(11, J, K + 4) + (Loadd(QTY, 13, 3) * Hr_Fract)
                            Loadd(QTY, J, K + 4) = Loadd(QTY, 13, 3) * Hr_Fract
                        Next
                        Loadd(11, J, sunrise_set(J, 4) + 4) = Loadd(11, J, sunrise_set(J, 4) + 4) + (sunrise_set(J, 5) * Loadd(QTY, 13, 3) * Hr_Fract)
                        Loadd(QTY, J, sunrise_set(J, 4) + 4) = sunrise_set(J, 5) * Loadd(QTY, 13, 3) * Hr_Fract
                    Next J
                Case 4 'NIGHTIME AUTO
                    For J = 1 To 12
                        ' Amp-hours are the amps times the darkness in column 0. The hours before
                        ' the sunrise hour, and those from the first full dark hour to 24, get
                        ' full amps; the sunrise and sunset hours get 1 minus their daylit
                        ' fractions. Example: SunUp 6.25 and SunDown 17.75 give 5 + 0.25 + 0.25 +
                        ' 7 = 12.5 dark hours.
                        Loadd(QTY, J, 3) = Loadd(QTY, 13, 3) * sunrise_set(J, 0)
                        Loadd(QTY, J, 2) = Loadd(QTY, 13, 2) * sunrise_set(J, 0)
                        Loadd(0, J, 3) = Loadd(0, J, 3) + Loadd(QTY, J, 3)
                        Loadd(0, J, 2) = Loadd(0, J, 2) + Loadd(QTY, J, 2)
                        For K = 1 To sunrise_set(J, 1) - 1
                            Loadd(11, J, K + 4) = Loadd(11, J, K + 4) + Loadd(QTY, 13, 3)
                            Loadd(QTY, J, K + 4) = Loadd(QTY, 13, 3)
                        Next
                        Loadd(11, J, sunrise_set(J, 1) + 4) = Loadd(11, J, sunrise_set(J, 1) + 4) + ((1 - sunrise_set(J, 2)) * Loadd(QTY, 13, 3))
                        Loadd(QTY, J, sunrise_set(J, 1) + 4) = (1 - sunrise_set(J, 2)) * Loadd(QTY, 13, 3)
                        Loadd(11, J, sunrise_set(J, 4) + 4) = Loadd(11, J, sunrise_set(J, 4) + 4) + ((1 - sunrise_set(J, 5)) * Loadd(QTY, 13, 3))
                        Loadd(QTY, J, sunrise_set(J, 4) + 4) = (1 - sunrise_set(J, 5)) * Loadd(QTY, 13, 3)
                        For K = sunrise_set(J, 6) To 24
                            Loadd(11, J, K + 4) = Loadd(11, J, K + 4) + Loadd(QTY, 13, 3)
                            Loadd(QTY, J, K + 4) = Loadd(QTY, 13, 3)
                        Next

                    Next J

                Case 5 'NIGHTTIME ONLY
                    For J = 1 To 12
                        If LCase(LoadName(QTY, 3)) = "m" Then
                            ' Works like profile 3 but over the darkness: Hr_Fract is the hours
                            ' used over the hours of darkness, and it scales profile 4's
                            ' night-time pattern.
                            Hr_Fract = Loadd(QTY, J, 1) / sunrise_set(J, 0)
                            Loadd(QTY, J, 3) = Loadd(QTY, 13, 3) * Loadd(QTY, J, 1)
                            Loadd(QTY, J, 2) = Loadd(QTY, 13, 2) * Loadd(QTY, J, 1)
                        Else
                            Hr_Fract = Loadd(QTY, 13, 1) / sunrise_set(J, 0)
                            Loadd(QTY, J, 3) = Loadd(QTY, 13, 3) * Loadd(QTY, 13, 1)
                            Loadd(QTY, J, 2) = Loadd(QTY, 13, 2) * Loadd(QTY, 13, 1)
                        End If
                        Loadd(0, J, 3) = Loadd(0, J, 3) + Loadd(QTY, J, 3)
                        Loadd(0, J, 2) = Loadd(0, J, 2) + Loadd(QTY, J, 2)
                        For K = 1 To sunrise_set(J, 1) - 1
                            Loadd(11, J, K + 4) = Loadd(11, J, K + 4) + (Loadd(QTY, 13, 3) * Hr_Fract)
                            Loadd(QTY, J, K + 4) = Loadd(QTY, 13, 3) * Hr_Fract
                        Next
                        Loadd(11, J, sunrise_set(J, 1) + 4) = Loadd(11, J, sunrise_set(J, 1) + 4) + (((1 - sunrise_set(J, 2)) * Loadd(QTY, 13, 3)) * Hr_Fract)
                        Loadd(QTY, J, sunrise_set(J, 1) + 4) = ((1 - sunrise_set(J, 2)) * Loadd(QTY, 13, 3)) * Hr_Fract
                        Loadd(11, J, sunrise_set(J, 4) + 4) = Loadd(11, J, sunrise_set(J, 4) + 4) + (((1 - sunrise_set(J, 5)) * Loadd(QTY, 13, 3)) * Hr_Fract)
                        Loadd(QTY, J, sunrise_set(J, 4) + 4) = ((1 - sunrise_set(J, 5)) * Loadd(QTY, 13, 3)) * Hr_Fract
                        For K = sunrise_set(J, 6) To 24
                            Loadd(11, J, K + 4) = Loadd(11, J, K + 4) + (Loadd(QTY, 13, 3) * Hr_Fract)
                            Loadd(QTY, J, K + 4) = Loadd(QTY, 13, 3) * Hr_Fract
                        Next
                    Next J
            End Select
            '-----------------------------------------------
            RowCells(1) = QTY
            RowCells(2) = LoadName(QTY, 1)
            ' Amps are shown to one decimal and watts as whole numbers, both from the entered
            ' values in month 13.
            RowCells(4) = Format(Loadd(QTY, 13, 3), "###.#")
            RowCells(5) = Format(Loadd(QTY, 13, 2), "#####")
            RowCells(8) = Loadd(QTY, 13, 4)
            RowCells(9) = LoadName(QTY, 2)
            ' Column 3 shows the entered hours, or "Specified" for monthly hours and "Auto" for
            ' hours taken from the sun table. The per-day totals are numbers only for profiles 1
            ' and 3 with fixed hours, and "Varies" otherwise.
            Select Case PROF
                Case 1
                    'SPREAD EVENLY OVER PERIOD
                    If LCase(LoadName(QTY, 3)) = "m" Then
                        'variables
                        RowCells(3) = "Specified"
                        RowCells(6) = "Varies"
                        RowCells(7) = "Varies"
                    Else
                        'use amps on load cmd
                        RowCells(3) = Format(Loadd(QTY, 13, 1), "##.##")
                        RowCells(7) = Format(Loadd(QTY, 13, 2) * Loadd(QTY, 13, 1), "####")
                        RowCells(6) = Format(Loadd(QTY, 13, 3) * Loadd(QTY, 13, 1), "####")
                    End If

                Case 2
                    RowCells(3) = "Auto"
                    RowCells(6) = "Varies"
                    RowCells(7) = "Varies"

                Case 3 'DAYTIME ONLY, hours should be specified for each month
                    If LCase(LoadName(QTY, 3)) = "m" Then
                        RowCells(3) = "Specified"
                        RowCells(6) = "Varies"
                        RowCells(7) = "Varies"
                    Else
                        'LOADS
                        RowCells(3) = Format(Loadd(QTY, 13, 1), "##.##")
                        RowCells(7) = Format(Loadd(QTY, 13, 2) * Loadd(QTY, 13, 1), "####")
                        RowCells(6) = Format(Loadd(QTY, 13, 3) * Loadd(QTY, 13, 1), "####")
                    End If
                Case 4
                    RowCells(3) = "Auto"
                    RowCells(6) = "Varies"
                    RowCells(7) = "Varies"
                Case 5
                    If LCase(LoadName(QTY, 3)) = "m" Then
                        RowCells(3) = "Specified"
                    Else
                        RowCells(3) = Format(Loadd(QTY, 13, 1), "##.##")
                    End If

                    RowCells(6) = "Varies"
                    RowCells(7) = "Varies"

            End Select

            DataGridView1.Rows.Add(New Object() {RowCells(1), RowCells(2), RowCells(3), RowCells(4), RowCells(5), RowCells(6), RowCells(7), RowCells(8), RowCells(9)})
        Next 'QTY
        ' Load numbers run 1 to 10, so Add Load waits while ten loads are listed.
        Button2.Enabled = LOADMISC(1) < 10
        ' The monthly summary reuses DataGridView20, under its own heading row.
        Panel1.BringToFront()
        Label14.BringToFront()
        Label14.Show()
        Label14.Text = "Monthly summary"
        DataGridView20.Show()
        DataGridView20.Rows.Clear()
        DataGridView20.Rows.Add(New Object() {"Month", "Total AH/Day"})
        For I = 1 To 12
            DayTotal = Format(Loadd(0, I, 3), "######.#")
            DataGridView20.Rows.Add(New Object() {Form1.Names(72 + I), DayTotal})
        Next I

        DataGridView20.Show()
        Label14.Show()
        FreezeChanges = 0
        ' Form1's grid is refreshed last, after load 0 and load 11 hold the new totals.
        Form1.updateDataGridView1()


    End Sub
    ''' <summary>
    ''' Lists each month's derived hours for the selected profile: daylight (24 minus darkness) for
    ''' profile 2 and darkness for profile 4. Any other profile leaves only the heading row.
    ''' </summary>
    Sub updateDataGridView2()
        Dim SEL As Integer

        SEL = ComboBox3.SelectedIndex + 1
        DataGridView20.Rows.Clear()
        DataGridView20.Rows.Add(New Object() {"Month", "Hours"})

        For I = 1 To 12
            Select Case SEL
                Case 2
                    DataGridView20.Show()
                    DataGridView20.Rows.Add(New Object() {Form1.Names(72 + I), Format(24 - sunrise_set(I, 0), "##.#")})
                Case 4
                    DataGridView20.Show()
                    DataGridView20.Rows.Add(New Object() {Form1.Names(72 + I), Format(sunrise_set(I, 0), "##.#")})

            End Select

        Next

    End Sub

    ''' <summary>
    ''' Puts the clicked load back into the input controls for editing. The freeze stops the change
    ''' handlers from recalculating amps and watts or clearing the grid while the controls are
    ''' filled. A monthly load gets its hours grid rebuilt from slot 1 of each month.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Button3.Hide()
        Button4.Hide()
        TextBox10.Hide()
        Dim K As Integer
        ' RowClick holds the load number of the clicked row.
        K = Val(RowClick)
        FreezeChanges = 1
        TextBox1.Text = LoadName(K, 1)
        ComboBox4.Text = LoadName(K, 2)
        If LCase(LoadName(K, 3)) = "m" Then
            TextBox4.Text = LoadName(K, 3)
        Else
            ' Str puts a leading space before a positive number, and Val reads it back the same.
            TextBox4.Text = Str(Loadd(K, 13, 1))
        End If
        TextBox2.Text = Str(Loadd(K, 13, 3))
        TextBox3.Text = Str(Loadd(K, 13, 2))
        ComboBox3.SelectedIndex = selectedIndex(K)
        ComboBox3.SelectedItem = selectedItem(K, 1)
        ComboBox4.SelectedItem = selectedItem(K, 2)
        DataGridView20.Rows.Clear()
        If LCase(LoadName(K, 3)) = "m" Then
            DataGridView20.Show()
            DataGridView20.Rows.Add(New Object() {"Month", "Hours"})
            For I = 1 To 12
                DataGridView20.Rows.Add(New Object() {Form1.Names(72 + I), Format(Loadd(K, I, 1), "##.#")})
            Next

        End If
        FreezeChanges = 0
    End Sub

    ''' <summary>
    ''' Deletes the clicked load by moving each later load's names, entered values, monthly hours
    ''' and selected items down one number, then clears the old last slot and recomputes. The
    ''' per-day and hourly slots are not moved because updateDataGridView1 rebuilds them.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Button3.Hide()
        Button4.Hide()
        TextBox10.Hide()
        Dim K As Integer, N As Integer
        K = Val(RowClick)
        If Debugger.IsAttached Then Debugger.Break()
        LoadName(K, 1) = ""
        LoadName(K, 2) = ""
        LoadName(K, 3) = ""
        Loadd(K, 13, 3) = 0
        Loadd(K, 13, 2) = 0
        Loadd(K, 13, 1) = 0
        Loadd(K, 13, 4) = 0
        ' Example: with loads 1 to 4 and K = 2, loads 3 and 4 become 2 and 3, and slot 4 is
        ' cleared below.
        For N = K To LOADMISC(1) - 1
            LoadName(N, 1) = LoadName(N + 1, 1)
            LoadName(N, 2) = LoadName(N + 1, 2)
            LoadName(N, 3) = LoadName(N + 1, 3)
            Loadd(N, 13, 1) = Loadd(N + 1, 13, 1)
            Loadd(N, 13, 2) = Loadd(N + 1, 13, 2)
            Loadd(N, 13, 3) = Loadd(N + 1, 13, 3)
            Loadd(N, 13, 4) = Loadd(N + 1, 13, 4)
            For J = 1 To 12
                Loadd(N, J, 1) = Loadd(N + 1, J, 1)
            Next
            selectedItem(N, 1) = selectedItem(N + 1, 1)
            selectedItem(N, 2) = selectedItem(N + 1, 2)
        Next
        LoadName(LOADMISC(1), 1) = ""
        LoadName(LOADMISC(1), 2) = ""
        LoadName(LOADMISC(1), 3) = ""
        Loadd(LOADMISC(1), 13, 3) = 0
        Loadd(LOADMISC(1), 13, 2) = 0
        Loadd(LOADMISC(1), 13, 1) = 0
        Loadd(LOADMISC(1), 13, 4) = 0
        LOADMISC(1) = LOADMISC(1) - 1
        ' The count is kept at 1 or more.
        If LOADMISC(1) < 1 Then LOADMISC(1) = 1
        updateDataGridView1()

    End Sub

    ''' <summary>
    ''' Hands over to FormDetail with its grid emptied.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Hide()
        FormDetail.Show()
        FormDetail.DataGridView3.Rows.Clear()
        FormDetail.Load_Num.Refresh()

    End Sub

    ''' <summary>
    ''' Saves the inputs over the clicked load number, storing them the same way Button2 stores a
    ''' new load, then recomputes and clears the inputs.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim K As Integer
        K = Val(RowClick)
        LoadName(K, 1) = TextBox1.Text
        LoadName(K, 2) = ComboBox4.Text
        LoadName(K, 3) = TextBox4.Text
        Loadd(K, 13, 3) = Val(TextBox2.Text)
        Loadd(K, 13, 2) = Val(TextBox3.Text)
        Loadd(K, 13, 1) = Val(TextBox4.Text)
        Loadd(K, 13, 4) = ComboBox3.SelectedIndex + 1
        selectedIndex(K) = ComboBox3.SelectedIndex
        selectedItem(K, 1) = ComboBox3.SelectedItem
        selectedItem(K, 2) = ComboBox4.SelectedItem
        ' The monthly hours come from grid rows 1 to 12, below the heading row, as in Button2.
        If LCase(LoadName(K, 3)) = "m" Then
            DataGridView1.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithoutHeaderText
            For I = 1 To 12
                Loadd(K, I, 1) = Val(DataGridView20.Rows.Item(I).Cells.Item(1).Value)
            Next I

        Else
            For I = 1 To 12
                Loadd(K, I, 1) = Loadd(K, 13, 1)
            Next I
        End If
        updateDataGridView1()
        FreezeChanges = 1
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        ComboBox3.SelectedIndex = 0
        ComboBox4.SelectedIndex = 0
        FreezeChanges = 0
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Recomputes all loads and grids from the stored values without changing any input.
        updateDataGridView1()

    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' A header and the blank last row hold no load, and a header click can sort the rows, so
        ' the load number is read from the row's Load # cell.
        If e.RowIndex < 0 Or e.RowIndex >= LOADMISC(1) Then Exit Sub
        ' RowClick is not cleared afterwards, so Button6 saves to this load number until another
        ' row is clicked.
        RowClick = DataGridView1.Rows(e.RowIndex).Cells(0).Value
        Button3.Show()
        Button4.Show()
        TextBox10.Show()
        TextBox10.Text = "<Load " & RowClick & " Selected>"

    End Sub

    ''' <summary>
    ''' Runs Form1's calculations with a fixed set of module values and takes each month's result
    ''' from Irrad(I, 25, 3). It then restores the user's settings, reruns, and finds the month with
    ''' the largest ratio of load amp-hours to that result.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' TMODUL keeps the Form1 module values 1 to 17, Series in 21, Parallel in 22 and FACT14 in
        ' 18 so they can be restored after the test run.
        Dim TMODUL(22)
        Dim IRNR(12, 3)
        For I = 1 To 17
            TMODUL(I) = Form1.Modul(I)
        Next
        TMODUL(21) = Form1.Series
        TMODUL(22) = Form1.Parallel
        TMODUL(18) = Form1.FACT14
        Form1.Modul(3) = 1
        Form1.Modul(6) = 21.6
        Form1.Modul(5) = 17.3
        Form1.Modul(7) = 0.065
        Form1.Modul(4) = 0.058
        Form1.Modul(8) = 45
        Form1.Modul(13) = -0.0038
        Form1.Modul(14) = 0.001
        Form1.Modul(15) = -0.0038
        Form1.Modul(16) = 0.001
        Form1.Modul(17) = -0.0038
        ' Series times Parallel is 1 for any voltage: 24 V gives 2 and 0.5.
        Form1.Series = Form1.NomVolt / 12
        Form1.Parallel = 1 / Form1.Series
        Form1.FACT14 = 11.15
        Form1.METGEN()
        Form1.ARRAYOUT()

        For I = 1 To 12
            IRNR(I, 1) = Form1.Irrad(I, 25, 3)
        Next I
        'USE PURE NORTH
        For I = 1 To 17
            Form1.Modul(I) = TMODUL(I)
        Next
        Form1.Series = TMODUL(21)
        Form1.Parallel = TMODUL(22)
        Form1.FACT14 = TMODUL(18)
        ' Rerunning with the restored values leaves Form1's results matching the user's own
        ' settings again.
        Form1.METGEN()
        Form1.ARRAYOUT()
        'DETERMINE AMOUNT OF ARRAY NEEDED AT NORTH POSITION TO SUPPLY AVERAGE DAY
        IRNR(0, 2) = 0
        For I = 1 To 12
            ' IRNR(0, 2) keeps the largest monthly ratio, so the month that needs the most sets
            ' the size.
            IRNR(I, 2) = Loadd(0, I, 3) / IRNR(I, 1)
            If IRNR(I, 2) > IRNR(0, 2) Then IRNR(0, 2) = IRNR(I, 2)
        Next I

        ' Adds 15 percent and rounds to the nearest whole number: a ratio of 4.2 becomes 4.83,
        ' then 5.
        TextBox6.Text = Str(Int(((IRNR(0, 2) * 1.15) + 0.5)))

    End Sub
End Class
