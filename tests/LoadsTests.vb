Imports PowerSwift

Public Class LoadsTests
    <SetUp> Sub Start()
        Fresh()
        F.Form1.Button2.PerformClick()
    End Sub

    Function HourlySum(ByVal Load As Integer, ByVal Month As Integer) As Single
        For H = 1 To 24
            HourlySum += FormLoads.Loadd(Load, Month, H + 4)
        Next
    End Function

    <Test> Sub BatteryVoltageSetsForm1sVoltsAndLabelAndReturnShowsForm1()
        Assert.That(F.Form1.Visible, [Is].False)
        F.FormLoads.ComboBox2.SelectedIndex = 1
        Assert.That(Form1.NomVolt, [Is].EqualTo(24))
        Assert.That(F.Form1.Label41.Text, [Is].EqualTo("Nominal System Battery Volts= " & Str(24)))
        F.FormLoads.Button1.PerformClick()
        Assert.That(F.Form1.Visible And Not F.FormLoads.Visible)
    End Sub

    <Test> Sub AddingALoadFillsTheTableTheMonthlyAmpHoursAndForm1sSummary()
        AddLoad("Lights", "2", "6", 1)
        Dim Grid = F.FormLoads.DataGridView1
        Assert.That(Grid.Rows.Count, [Is].EqualTo(2))
        Assert.That({Cell(Grid, 0, 0), Cell(Grid, 0, 1), Cell(Grid, 0, 2), Cell(Grid, 0, 3), Cell(Grid, 0, 4), Cell(Grid, 0, 5), Cell(Grid, 0, 6), Cell(Grid, 0, 7), Cell(Grid, 0, 8)},
                    [Is].EqualTo({"1", "Lights", "6", "2", "24", "12", "144", "1", "DC"}))
        Dim Summary = F.FormLoads.DataGridView20
        Assert.That(Summary.Visible, [Is].True)
        Assert.That(Cell(Summary, 0, 1), [Is].EqualTo("Total AH/Day"))
        For M = 1 To 12
            Assert.That(Val(Cell(Summary, M, 1)), [Is].EqualTo(12))
            Assert.That(Cell(F.Form1.DataGridView1, M - 1, 3), [Is].EqualTo("12.0"))
        Next
        Assert.That(F.FormLoads.TextBox1.Text & F.FormLoads.TextBox2.Text & F.FormLoads.TextBox4.Text, [Is].Empty)
        ' Picking AC for the next load leaves the type of the load added before it alone.
        AddLoad("Fridge", "1", "6", 1, 1)
        Assert.That(Cell(Grid, 0, 8) & " " & Cell(Grid, 1, 8), [Is].EqualTo("DC AC"))
    End Sub

    <Test> Sub AddLoadWaitsWhileTenLoadsAreListed()
        For N = 1 To 10
            AddLoad("Load " & N, "1", "1", 1)
        Next
        Assert.That(F.FormLoads.Button2.Enabled, [Is].False)
        AddLoad("Load 11", "1", "1", 1)
        Assert.That(F.FormLoads.DataGridView1.Rows.Count, [Is].EqualTo(11))
        Assert.That(FormLoads.Loadd(0, 1, 3), [Is].EqualTo(10))
        ClickCell(F.FormLoads.DataGridView1, 1, 9)
        F.FormLoads.Button4.PerformClick()
        Assert.That(F.FormLoads.Button2.Enabled)
    End Sub

    <Test> Sub AmpsAndWattsConvertIntoEachOther()
        With F.FormLoads
            .TextBox2.Text = "2"
            Assert.That(.TextBox3.Text, [Is].EqualTo("24"))
            .TextBox2.Text = "1."
            Assert.That(.TextBox3.Text, [Is].EqualTo("24"))
            .ComboBox2.SelectedIndex = 1
            .TextBox3.Text = "12"
            Assert.That(.TextBox2.Text, [Is].EqualTo(".5"))
            .ComboBox4.SelectedIndex = 1
            .TextBox2.Text = "2"
            Assert.That(Val(.TextBox3.Text), [Is].EqualTo(230))
            .ComboBox1.Text = "230"
            .TextBox3.Text = "115"
            Assert.That(.TextBox2.Text, [Is].EqualTo(".5"))
        End With
    End Sub

    <Test> Sub DaylightAndDarknessHoursAtTheEquatorAt40NorthAndPastThePolarCircle()
        F.FormLoads.ComboBox3.SelectedIndex = 1
        Dim Hours = F.FormLoads.DataGridView20
        Assert.That(F.FormLoads.Label14.Text, [Is].EqualTo("Calculated Daylight Hours"))
        Assert.That(F.FormLoads.TextBox4.Text, [Is].EqualTo("Auto"))
        Assert.That(Hours.Rows.Count, [Is].GreaterThanOrEqualTo(13))
        Dim June = Val(Cell(Hours, 6, 1)), December = Val(Cell(Hours, 12, 1))
        Assert.That(June, [Is].GreaterThan(14))
        Assert.That(December, [Is].LessThan(10))
        F.FormLoads.ComboBox3.SelectedIndex = 3
        Assert.That(F.FormLoads.Label14.Text, [Is].EqualTo("Calculated Darkness Hours"))
        Assert.That(Val(Cell(Hours, 6, 1)), [Is].EqualTo(24 - June).Within(0.11))

        Fresh()
        F.Form1.TextBox1.Text = "0"
        F.Form1.Button2.PerformClick()
        F.FormLoads.ComboBox3.SelectedIndex = 1
        For M = 1 To 12
            Assert.That(Cell(F.FormLoads.DataGridView20, M, 1), [Is].EqualTo("12"))
        Next

        ' At 70 degrees North the sun stays up in June and down in December.
        Fresh()
        F.Form1.TextBox1.Text = "70"
        F.Form1.Button2.PerformClick()
        F.FormLoads.ComboBox3.SelectedIndex = 1
        Assert.That(Val(Cell(F.FormLoads.DataGridView20, 6, 1)) & " " & Val(Cell(F.FormLoads.DataGridView20, 12, 1)), [Is].EqualTo("24 0"))
        AddLoad("Pole light", "1", "", 2)
        Assert.That(FormLoads.Loadd(1, 6, 3) & " " & FormLoads.Loadd(1, 12, 3), [Is].EqualTo("24 0"))
    End Sub

    <Test> Sub EveryProfileSpreadsItsAmpHoursOverTheRightHours()
        For P = 1 To 5
            AddLoad("Profile " & P, "2", If(P = 2 Or P = 4, "", "6"), P)
        Next
        For M = 1 To 12
            For P = 1 To 5
                Assert.That(HourlySum(P, M), [Is].EqualTo(FormLoads.Loadd(P, M, 3)).Within(0.001), "profile " & P & ", month " & M)
            Next
            Assert.That(FormLoads.Loadd(1, M, 3) + FormLoads.Loadd(3, M, 3) + FormLoads.Loadd(5, M, 3), [Is].EqualTo(36))
            Assert.That(FormLoads.Loadd(2, M, 3) + FormLoads.Loadd(4, M, 3), [Is].EqualTo(48).Within(0.001))
            Assert.That(FormLoads.Loadd(1, M, 5), [Is].EqualTo(0.5))
            ' Slot H + 4 holds clock hour H: nothing runs by day at 1 o'clock, or by night at noon.
            Assert.That(FormLoads.Loadd(2, M, 5) + FormLoads.Loadd(3, M, 5), [Is].EqualTo(0))
            Assert.That(FormLoads.Loadd(4, M, 16) + FormLoads.Loadd(5, M, 16), [Is].EqualTo(0))
            Assert.That(FormLoads.Loadd(0, M, 3), [Is].EqualTo(84).Within(0.001))
            Assert.That(HourlySum(11, M), [Is].EqualTo(84).Within(0.001))
        Next
    End Sub

    <Test> Sub MonthlyHoursTypedAfterM()
        With F.FormLoads
            .TextBox4.Text = "M"
            Assert.That(.Label14.Text, [Is].EqualTo("Enter Monthly Hours"))
            For M = 1 To 12
                .DataGridView20.Rows(M).Cells(1).Value = CStr(M)
            Next
        End With
        AddLoad("Pump", "2", "", 1)
        Assert.That(Cell(F.FormLoads.DataGridView1, 0, 2), [Is].EqualTo("Specified"))
        For M = 1 To 12
            Assert.That(FormLoads.Loadd(1, M, 3), [Is].EqualTo(2 * M))
        Next
    End Sub

    <Test> Sub EditALoad()
        AddLoad("Lights", "2", "6", 1)
        AddLoad("Radio", "1", "4", 1)
        With F.FormLoads
            ' A header click sorts the rows: Lights, load 1, is now the second row.
            .DataGridView1.Sort(.DataGridView1.Columns(0), ComponentModel.ListSortDirection.Descending)
            ClickCell(.DataGridView1, 1, 1)
            Assert.That(.TextBox10.Text, [Is].EqualTo("<Load 1 Selected>"))
            .Button3.PerformClick()
            Assert.That(.TextBox1.Text, [Is].EqualTo("Lights"))
            Assert.That(Val(.TextBox2.Text), [Is].EqualTo(2))
            .TextBox2.Text = "3"
            Assert.That(.TextBox3.Text, [Is].EqualTo("36"))
            .Button6.PerformClick()
            Assert.That(Cell(.DataGridView1, 0, 3), [Is].EqualTo("3"))
            Assert.That(Cell(.DataGridView1, 0, 5), [Is].EqualTo("18"))
            Assert.That(Cell(.DataGridView1, 1, 1), [Is].EqualTo("Radio"))
            Assert.That(FormLoads.Loadd(0, 1, 3), [Is].EqualTo(22))
        End With
    End Sub

    <Test> Sub DeleteALoadMovesTheLaterOnesUp()
        AddLoad("Lights", "2", "6", 1)
        AddLoad("Radio", "1", "4", 1)
        With F.FormLoads
            ClickCell(.DataGridView1, 1, 0)
            ' The blank last row holds no load: the selection stays.
            ClickCell(.DataGridView1, 1, 2)
            Assert.That(.TextBox10.Text, [Is].EqualTo("<Load 1 Selected>"))
            .Button4.PerformClick()
            Assert.That(.DataGridView1.Rows.Count, [Is].EqualTo(2))
            Assert.That(Cell(.DataGridView1, 0, 0) & " " & Cell(.DataGridView1, 0, 1), [Is].EqualTo("1 Radio"))
            Assert.That(FormLoads.Loadd(0, 1, 3), [Is].EqualTo(4))
        End With
    End Sub

    <Test> Sub HourlyAmpereDetailOfOneLoadAndOfAll()
        AddLoad("Lights", "2", "6", 1)
        AddLoad("Fan", "2", "6", 1)
        F.FormLoads.Button5.PerformClick()
        Dim Detail = F.FormDetail
        Assert.That(Detail.Visible And Not F.FormLoads.Visible)
        Detail.Load_Num.SelectedIndex = 0
        Assert.That(Detail.DataGridView3.Rows.Count, [Is].EqualTo(24))
        For H = 0 To 23
            For M = 1 To 12
                Assert.That(Detail.DataGridView3.Rows(H).Cells(M).Value, [Is].EqualTo(0.5))
            Next
        Next
        Detail.Load_Num.SelectedIndex = 10
        Assert.That(Detail.DataGridView3.Rows(5).Cells(7).Value, [Is].EqualTo(1))
        Detail.Button1.PerformClick()
        Assert.That(F.FormLoads.Visible)
    End Sub

    <Test> Sub ApproximateArrayWattsForTheLoadsLeaveTheUsersModuleAlone()
        Dim Modul = CType(Form1.Modul.Clone(), Single()), Fact = Form1.FACT14, Sun = Form1.Irrad(6, 12, 3)
        AddLoad("Lights", "2", "6", 1)
        F.FormLoads.Button8.PerformClick()
        Dim Watts = Val(F.FormLoads.TextBox6.Text)
        ' December's sun on the array is about 4 kWh/m² a day, a 1 W module's 0.25 Ah at 12 V.
        Assert.That(Watts, [Is].InRange(40, 70))
        Assert.That(Form1.Modul, [Is].EqualTo(Modul))
        Assert.That(Form1.FACT14, [Is].EqualTo(Fact))
        Assert.That(Form1.Irrad(6, 12, 3), [Is].EqualTo(Sun))
        AddLoad("Lights", "2", "6", 1)
        F.FormLoads.Button8.PerformClick()
        Assert.That(Val(F.FormLoads.TextBox6.Text), [Is].EqualTo(2 * Watts).Within(1))
    End Sub
End Class
