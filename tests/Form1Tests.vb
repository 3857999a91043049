Imports PowerSwift

Public Class Form1Tests
    <SetUp> Sub Start()
        Fresh()
    End Sub

    <Test> Sub CalculateFillsTheMonthlyTableFromTheTypedSiteAndModule()
        Dim Main = F.Form1
        Main.ComboBox1.SelectedIndex = 2
        Main.DataGridView2.Rows(0).Cells(1).Value = "0"
        Main.DataGridView2.Rows(6).Cells(1).Value = "7.5"
        Main.TextBox4.Text = "200"
        Main.TextBox18.Text = "0.10"
        Main.Button1.PerformClick()
        Assert.That(Main.DataGridView1.Rows.Count, [Is].EqualTo(12))
        Assert.That(Cell(Main.DataGridView1, 0, 0), [Is].EqualTo(MonthName(1, True)))
        Assert.That(Cell(Main.DataGridView1, 0, 1), [Is].EqualTo("0.00"))
        Assert.That(Cell(Main.DataGridView1, 0, 4), [Is].EqualTo("0.0"))
        Dim JulySun = Val(Cell(Main.DataGridView1, 6, 1)), JulyKWh = Val(Cell(Main.DataGridView1, 6, 4))
        Assert.That(JulySun, [Is].InRange(6.0, 8.0))
        ' 200 W at about 90% of rating after heat, 95% inverter, 31 days.
        Assert.That(JulyKWh, [Is].EqualTo(JulySun * 0.2 * 0.95 * 31).Within(15).Percent)
        Dim Kwh = Form1.Util_Value(26, 0, 1)
        Assert.That(Form1.Util_Value(26, 0, 2), [Is].EqualTo(Kwh * 0.1).Within(0.01))
        Main.TextBox18.Text = "0.20"
        Main.TextBox2.Text = "10"
        Main.Button1.PerformClick()
        Assert.That(Form1.Util_Value(26, 0, 1), [Is].Not.EqualTo(Kwh))
        Assert.That(Form1.Util_Value(26, 0, 2), [Is].EqualTo(Form1.Util_Value(26, 0, 1) * 0.2).Within(0.01))
        StringAssert.Contains(Format(Form1.Util_Value(26, 0, 1), "0") & " kWh", Main.Label18.Text)
    End Sub

    <Test> Sub ATiltedSouthFaceGetsMoreWinterSunAndMETGENReadsTheTiltFromIrrad()
        F.Form1.TextBox2.Text = "0"
        F.Form1.Button1.PerformClick()
        Dim Flat = Form1.Irrad(12, 25, 1)
        ' FormOpt sets the tilt this way and calls METGEN itself.
        Form1.Irrad(12, 0, 0) = 40
        F.Form1.METGEN()
        Assert.That(Form1.Irrad(12, 25, 1), [Is].GreaterThan(Flat * 1.3))
    End Sub

    <Test> Sub EastAndWestAzimuthsAreMirrorImages()
        F.Form1.TextBox3.Text = "45"
        F.Form1.Button1.PerformClick()
        Dim East(24) As Single
        For H = 1 To 24
            East(H) = Form1.Irrad(6, H, 1)
        Next
        Assert.That(East(8), [Is].GreaterThan(East(15)))
        F.Form1.TextBox3.Text = "-45"
        F.Form1.Button1.PerformClick()
        For H = 1 To 22
            Assert.That(Form1.Irrad(6, 23 - H, 1), [Is].EqualTo(East(H)).Within(0.01), "hour " & H)
        Next
    End Sub

    <Test> Sub ChargingAmpsFlowOnlyWhileTheSunShines()
        For M = 1 To 12
            For H = 1 To 24
                If Form1.Irrad(M, H, 1) = 0 Then Assert.That(Form1.Irrad(M, H, 3), [Is].EqualTo(0))
            Next
            Assert.That(Form1.Irrad(M, 12, 3), [Is].GreaterThan(0))
            Assert.That(Form1.Irrad(M, 12, 3), [Is].LessThan(Form1.Irrad(M, 12, 1) / 1000 * 6.05 * 1.05))
        Next
        ' A 24 V battery charges at 28 V, above the hot module's Voc: no charge at all.
        Form1.NomVolt = 24
        F.Form1.Button1.PerformClick()
        Assert.That(Form1.Irrad(7, 25, 3), [Is].EqualTo(0))
    End Sub

    <Test> Sub DeliveredWattsFollowTheSystemType()
        Dim Main = F.Form1
        Main.Button1.PerformClick()
        Assert.That(Form1.Irrad(6, 12, 9), [Is].EqualTo(Form1.Irrad(6, 12, 3) * 12).Within(0.01))
        Main.ComboBox1.SelectedIndex = 1
        Main.Button1.PerformClick()
        Assert.That(Form1.TypeSystem1, [Is].EqualTo(3))
        Assert.That(Form1.Irrad(6, 12, 9), [Is].EqualTo(Form1.Irrad(6, 12, 4)))
        Main.ComboBox1.SelectedIndex = 2
        Main.TextBox17.Text = "90"
        Main.Button1.PerformClick()
        Assert.That(Form1.TypeSystem1, [Is].EqualTo(4))
        Assert.That(Form1.Irrad(6, 12, 9), [Is].EqualTo(Form1.Irrad(6, 12, 4) * 0.9).Within(0.01))
    End Sub

    <Test> Sub FACT14MakesTheCurvePassThroughTheMaximumPowerPoint()
        F.Form1.TextBox5.Text = "5"
        F.Form1.Button1.PerformClick()
        Dim Imp = 6.05 * (1 - Math.Exp(Form1.FACT14 * (17.8 - 22) / 22))
        Assert.That(Imp, [Is].EqualTo(5).Within(0.001))
    End Sub
End Class
