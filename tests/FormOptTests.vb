Imports PowerSwift

Public Class FormOptTests
    <SetUp> Sub Start()
        Fresh()
        F.Form1.ComboBox1.SelectedIndex = 2
        F.Form1.TextBox2.Text = "32.5"
        F.Form1.Button1.PerformClick()
        F.Form1.Button3.PerformClick()
        Assert.That(F.FormOpt.Visible And Not F.Form1.Visible)
    End Sub

    Function Green(ByVal Grid As DataGridView) As Point
        For R = 1 To 10
            For C = 1 To 10
                If Grid.Rows(R).Cells(C).Style.BackColor = Color.LightGreen Then Return New Point(C, R)
            Next
        Next
        Return Point.Empty
    End Function

    <Test> Sub UpdateTablesGivesEnergyAndValueForEachTiltAndAzimuthAndMarksTheBest()
        Dim Opt = F.FormOpt
        Dim Sun = Form1.Irrad(6, 9, 1)
        Opt.Button1.PerformClick()
        Assert.That(Cell(Opt.DataGridView1, 0, 1) & " " & Cell(Opt.DataGridView1, 0, 10), [Is].EqualTo("15 -75"))
        Assert.That(Cell(Opt.DataGridView1, 1, 0) & " " & Cell(Opt.DataGridView1, 10, 0), [Is].EqualTo("0 45"))
        Dim Best = Green(Opt.DataGridView1), Most As Single = 0
        For R = 1 To 10
            For C = 1 To 10
                Most = Math.Max(Most, Val(Cell(Opt.DataGridView1, R, C)))
            Next
        Next
        Assert.That(Val(Cell(Opt.DataGridView1, Best.Y, Best.X)), [Is].EqualTo(Most))
        Assert.That(Best.X, [Is].EqualTo(2))
        Assert.That(Green(Opt.DataGridView2), [Is].EqualTo(Best))
        ' The user's tilt and azimuth, and what Form1 worked out for them, are back.
        Assert.That(Form1.Irrad(7, 0, 0) & " " & Form1.AZIMUTH, [Is].EqualTo("32.5 0"))
        Assert.That(Form1.Irrad(6, 9, 1), [Is].EqualTo(Sun))
        ' The cell for tilt 45, azimuth -75 is what Form1 works out there.
        For M = 1 To 12
            Form1.Irrad(M, 0, 0) = 45
        Next
        Form1.AZIMUTH = -75
        F.Form1.METGEN()
        F.Form1.ARRAYOUT()
        Assert.That(Val(Cell(Opt.DataGridView1, 10, 10)), [Is].EqualTo(Int(Form1.Irrad(0, 25, 9) / 1000 + 0.5)))
        Assert.That(Cell(Opt.DataGridView2, 10, 10), [Is].EqualTo(Format(Form1.Util_Value(26, 0, 2), "C")))
        Opt.Button2.PerformClick()
        Assert.That(F.Form1.Visible)
    End Sub

    <Test> Sub RangesFollowTheChosenStartsAndSteps()
        Dim Opt = F.FormOpt
        Opt.ComboBox1.SelectedIndex = 3
        Opt.ComboBox2.SelectedIndex = 1
        Opt.ComboBox3.SelectedIndex = 2
        Opt.ComboBox4.SelectedIndex = 1
        Assert.That(Opt.TextBox1.Text & " " & Opt.TextBox3.Text, [Is].EqualTo("0 28"))
        Opt.Button1.PerformClick()
        Assert.That(Cell(Opt.DataGridView1, 0, 1) & " " & Cell(Opt.DataGridView1, 0, 10), [Is].EqualTo("45 0"))
        Assert.That(Cell(Opt.DataGridView1, 1, 0) & " " & Cell(Opt.DataGridView1, 10, 0), [Is].EqualTo("10 28"))
    End Sub
End Class
