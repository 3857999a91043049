Imports PowerSwift

Public Class FormHrTests
    <SetUp> Sub Start()
        Fresh()
    End Sub

    ''' <summary>Picks the system type on Form1, calculates and opens the hourly tables.</summary>
    Function OpenHourly(ByVal TypeIndex As Integer) As FormHr
        F.Form1.ComboBox1.SelectedIndex = TypeIndex
        F.Form1.Button1.PerformClick()
        F.Form1.Button5.PerformClick()
        Assert.That(F.FormHr.Visible And F.Form1.Visible)
        Assert.That(F.FormHr.DataGridView1.Rows.Count, [Is].EqualTo(17))
        Assert.That(Cell(F.FormHr.DataGridView1, 8, 0), [Is].EqualTo("12"))
        Return F.FormHr
    End Function

    <Test> Sub StandaloneShowsArrayAmpsBesideTheLoad()
        F.Form1.Button2.PerformClick()
        AddLoad("Lights", "2", "6", 1)
        F.FormLoads.Button1.PerformClick()
        Dim Hr = OpenHourly(0)
        Assert.That({Hr.TabPage2.Text, Hr.TextBox1.Text, Hr.TabPage5.Text, Hr.TextBox5.Text}, [Is].EqualTo({"Array", "Amps", "Load", "Amps"}))
        Assert.That(Cell(Hr.DataGridView2, 8, 6), [Is].EqualTo(Format(Form1.Irrad(6, 12, 3), "####.##")))
        Assert.That(Val(Cell(Hr.DataGridView2, 8, 6)), [Is].GreaterThan(3))
        Assert.That(Cell(Hr.DataGridView5, 8, 6), [Is].EqualTo(".5"))
    End Sub

    <Test> Sub PumpShowsGallonsVoltsAmpsAndHead()
        Dim Hr = OpenHourly(1)
        Assert.That({Hr.TabPage5.Text, Hr.TabPage6.Text, Hr.TabPage7.Text, Hr.TabPage8.Text}, [Is].EqualTo({"GPH", "Volts", "Amps", "TDH-Ft"}))
        Assert.That(Val(Cell(Hr.DataGridView5, 8, 6)), [Is].GreaterThan(0))
        Assert.That(Cell(Hr.DataGridView5, 8, 6), [Is].EqualTo(Format(Form1.PUMPED(4, 6, 12), "####.##")))
        Assert.That(Cell(Hr.DataGridView6, 8, 6), [Is].EqualTo(Format(Form1.PUMPED(5, 6, 12), "##.##")))
        Assert.That(Cell(Hr.DataGridView7, 8, 6), [Is].EqualTo(Format(Form1.PUMPED(6, 6, 12), "##.##")))
        Assert.That(Cell(Hr.DataGridView8, 8, 6), [Is].EqualTo(Format(Form1.PUMPED(3, 6, 12), "###.#")))
    End Sub

    <Test> Sub GridTiedShowsTheArrayAndTheYearsEnergy()
        Dim Hr = OpenHourly(2)
        Assert.That({Hr.TabPage5.Text, Hr.TabPage8.Text}, [Is].EqualTo({"Voc", "AC Watts"}))
        Dim Grids = {Hr.DataGridView2, Hr.DataGridView5, Hr.DataGridView6, Hr.DataGridView7, Hr.DataGridView8}
        For Q = 0 To 4
            Assert.That(Grids(Q).Rows(8).Cells(6).Value, [Is].EqualTo(Form1.Irrad(6, 12, {4, 6, 7, 8, 9}(Q))))
        Next
        Assert.That(Cell(Hr.DataGridView8, 17, 0), [Is].EqualTo("kWh/Yr"))
        Assert.That(Hr.DataGridView8.Rows(17).Cells(2).Value, [Is].EqualTo(Form1.Irrad(2, 25, 9) * 28 / 1000))
    End Sub

    <Test> Sub TemperaturesInFahrenheitOrCelsius()
        Dim Hr = OpenHourly(0)
        Assert.That(Hr.Label1.Text, [Is].EqualTo("°F"))
        Assert.That(Hr.DataGridView3.Rows(8).Cells(1).Value, [Is].EqualTo(Form1.Irrad(1, 12, 2) * 1.8 + 32))
        Assert.That(Hr.DataGridView4.Rows(8).Cells(1).Value, [Is].EqualTo(Form1.Irrad(1, 12, 5) * 1.8 + 32))
        F.Form1.ComboBox2.SelectedIndex = 1
        F.Form1.Button5.PerformClick()
        Assert.That(Hr.Label1.Text, [Is].EqualTo("°C"))
        Assert.That(Hr.DataGridView3.Rows(8).Cells(1).Value, [Is].EqualTo(Form1.Irrad(1, 12, 2)))
    End Sub
End Class
