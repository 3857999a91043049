Imports PowerSwift

''' <summary>
''' The tests drive the pump and pipe-selection forms with simulated clicks and check what reaches
''' the shared FormPump_DC.Water array, the pump form's text boxes and Form1's PUMPED results. Setup
''' snapshots Water, calls Fresh() and opens the pump form from Form1. Teardown puts the snapshot
''' back, so one test's pipe choices don't leak into the next. OpenPipes moves from the pump form to
''' the pipe form and returns it for clicking.
''' </summary>
Public Class PumpTests
    Dim Water(,) As Single

    <SetUp> Sub Start()
        ' Clone gives a separate array, so later writes to FormPump_DC.Water leave this snapshot
        ' unchanged. It is taken before Fresh() and any clicks.
        Water = CType(FormPump_DC.Water.Clone(), Single(,))
        Fresh()
        F.Form1.ComboBox1.SelectedIndex = 1
        F.Form1.Button4.PerformClick()
        Assert.That(F.FormPump_DC.Visible And Not F.Form1.Visible)
    End Sub

    <TearDown> Sub Finish()
        FormPump_DC.Water = Water
    End Sub

    Function OpenPipes() As FormPipe
        F.FormPump_DC.Button1.PerformClick()
        Assert.That(F.FormPipe.Visible And Not F.FormPump_DC.Visible)
        Return F.FormPipe
    End Function

    <Test> Sub PipeClicksSendSizesAndCoefficientsAndHeadersAreIgnored()
        Dim Pipe = OpenPipes()
        Assert.That(Cell(Pipe.DataGridView1, 0, 1) & " " & Cell(Pipe.DataGridView1, 6, 0) & " " & Cell(Pipe.DataGridView1, 6, 1), [Is].EqualTo("Schd.40 1 1.049"))
        Assert.That(Cell(Pipe.DataGridView2, 1, 0) & " " & Cell(Pipe.DataGridView2, 1, 1), [Is].EqualTo("PVC 150"))
        ' These four clicks hit header and label cells. Water staying equal to the snapshot shows
        ' that they send nothing.
        ClickCell(Pipe.DataGridView1, 0, 6)
        ClickCell(Pipe.DataGridView1, 1, 0)
        ClickCell(Pipe.DataGridView2, 1, 0)
        ClickCell(Pipe.DataGridView4, 0, 9)
        Assert.That(FormPump_DC.Water, [Is].EqualTo(Water))
        ClickCell(Pipe.DataGridView1, 1, 7)
        ' A size cell sends its value to Water(6,0) and to TextBox5 with three decimals, so 1.38
        ' shows as "1.380".
        Assert.That(FormPump_DC.Water(6, 0), [Is].EqualTo(1.38).Within(0.0001))
        Assert.That(F.FormPump_DC.TextBox5.Text, [Is].EqualTo("1.380"))
        ClickCell(Pipe.DataGridView4, 3, 9)
        ClickCell(Pipe.DataGridView2, 1, 2)
        ClickCell(Pipe.DataGridView3, 0, 3)
        Assert.That(FormPump_DC.Water(8, 0), [Is].EqualTo(Val(Cell(Pipe.DataGridView4, 9, 3))).Within(0.0001))
        Assert.That(F.FormPump_DC.TextBox6.Text, [Is].EqualTo(Cell(Pipe.DataGridView4, 9, 3)))
        ' The two material clicks fill Water(11,0) and Water(12,0) with coefficients and put the
        ' matching names in TextBox11 and TextBox12.
        Assert.That(FormPump_DC.Water(11, 0) & " " & F.FormPump_DC.TextBox11.Text, [Is].EqualTo("140 Polyethylene"))
        Assert.That(FormPump_DC.Water(12, 0) & " " & F.FormPump_DC.TextBox12.Text, [Is].EqualTo("120 Galvanized steel"))
        Assert.That(Pipe.DataGridView4.Rows(9).Cells(3).Style.BackColor, [Is].EqualTo(Color.LightGreen))
        Pipe.Button1.PerformClick()
        Assert.That(F.FormPump_DC.Visible)
    End Sub

    <Test> Sub MetricShowsMillimetresButSendsInches()
        F.Form1.ComboBox2.SelectedIndex = 1
        Dim Pipe = OpenPipes()
        ' The metric choice shows 1.049 in as millimetres: 1.049 × 25.4 = 26.6446, shown as
        ' "26.64".
        Assert.That(Cell(Pipe.DataGridView1, 6, 1), [Is].EqualTo("26.64"))
        ClickCell(Pipe.DataGridView1, 2, 6)
        ' The value sent stays in inches, so the pump form gets 0.957, not millimetres.
        Assert.That(FormPump_DC.Water(6, 0), [Is].EqualTo(0.957).Within(0.0001))
        Assert.That(F.FormPump_DC.TextBox5.Text, [Is].EqualTo("0.957"))
    End Sub

    <Test> Sub PumpedWaterFollowsTheSunTheLiftAndThePipes()
        With F.FormPump_DC
            .TextBox1.Text = "100"
            .TextBox2.Text = "20"
            .TextBox3.Text = "300"
            .TextBox4.Text = "40"
            .TextBox5.Text = "0.622"
            .TextBox6.Text = "0.622"
            .Button2.PerformClick()
        End With
        Assert.That(F.Form1.Visible)
        F.Form1.Button1.PerformClick()
        Assert.That(Form1.PUMPED(4, 6, 1), [Is].EqualTo(0))
        Assert.That(Form1.PUMPED(3, 6, 1), [Is].EqualTo(120))
        Dim Gph = Form1.PUMPED(4, 6, 12), Tdh = Form1.PUMPED(3, 6, 12)
        Assert.That(Tdh, [Is].GreaterThan(121))
        ' Water horsepower is GPM x feet / 3960, at 40% of the array's watts.
        Assert.That(Gph / 60 * Tdh / 3960 * 745.7, [Is].EqualTo(Form1.Irrad(6, 12, 4) * 0.4).Within(0.1).Percent)
        ' This product is positive only when both entries are nonzero and have the same sign.
        Assert.That(Form1.PUMPED(5, 6, 12) * Form1.PUMPED(6, 6, 12), [Is].GreaterThan(0))
        F.Form1.Button4.PerformClick()
        F.FormPump_DC.TextBox5.Text = "1.049"
        F.FormPump_DC.TextBox6.Text = "1.049"
        F.FormPump_DC.Button2.PerformClick()
        F.Form1.Button1.PerformClick()
        ' Re-entering the wider 1.049 size and recomputing must raise the flow and lower the head
        ' compared with 0.622.
        Assert.That(Form1.PUMPED(4, 6, 12), [Is].GreaterThan(Gph))
        Assert.That(Form1.PUMPED(3, 6, 12), [Is].LessThan(Tdh))
    End Sub
End Class
