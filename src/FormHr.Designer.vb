<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormHr

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Hour1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jan1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Feb1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mar1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Apr1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.May1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jun1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jul1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Aug1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sep1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Oct1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nov1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dec1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Hour2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jan2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Feb2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mar2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Apr2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.May2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jun2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jul2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Aug2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sep2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Oct2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nov2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dec2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.Hour3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jan3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Feb3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mar3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Apr3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.May3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jun3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jul3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Aug3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sep3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Oct3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nov3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dec3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.Hour4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jan4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Feb4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mar4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Apr4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.May4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jun4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jul4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Aug4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sep4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Oct4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nov4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dec4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.DataGridView5 = New System.Windows.Forms.DataGridView()
        Me.Hour5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jan5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Feb5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mar5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Apr5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.May5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jun5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jul5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Aug5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sep5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Oct5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nov5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dec5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.DataGridView6 = New System.Windows.Forms.DataGridView()
        Me.Hour6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jan6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Feb6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mar6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Apr6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.May6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jun6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jul6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Aug6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sep6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Oct6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nov6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dec6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.DataGridView7 = New System.Windows.Forms.DataGridView()
        Me.Hour7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jan7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Feb7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mar7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Apr7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.May7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jun7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jul7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Aug7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sep7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Oct7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nov7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dec7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.DataGridView8 = New System.Windows.Forms.DataGridView()
        Me.Hour8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jan8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Feb8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mar8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Apr8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.May8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jun8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jul8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Aug8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sep8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Oct8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nov8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dec8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Hourly values of each month's typical day.  Temperatures in"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(320, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "°F"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Location = New System.Drawing.Point(12, 30)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(900, 500)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DataGridView1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(892, 474)
        Me.TabPage1.TabIndex = 3
        Me.TabPage1.Text = "Sun W/m²"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Hour1, Me.Jan1, Me.Feb1, Me.Mar1, Me.Apr1, Me.May1, Me.Jun1, Me.Jul1, Me.Aug1, Me.Sep1, Me.Oct1, Me.Nov1, Me.Dec1})
        Me.DataGridView1.Location = New System.Drawing.Point(3, 30)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(884, 438)
        Me.DataGridView1.TabIndex = 4
        '
        'Hour1
        '
        Me.Hour1.HeaderText = "Hour"
        Me.Hour1.Name = "Hour1"
        '
        'Jan1
        '
        Me.Jan1.HeaderText = "Jan"
        Me.Jan1.Name = "Jan1"
        '
        'Feb1
        '
        Me.Feb1.HeaderText = "Feb"
        Me.Feb1.Name = "Feb1"
        '
        'Mar1
        '
        Me.Mar1.HeaderText = "Mar"
        Me.Mar1.Name = "Mar1"
        '
        'Apr1
        '
        Me.Apr1.HeaderText = "Apr"
        Me.Apr1.Name = "Apr1"
        '
        'May1
        '
        Me.May1.HeaderText = "May"
        Me.May1.Name = "May1"
        '
        'Jun1
        '
        Me.Jun1.HeaderText = "Jun"
        Me.Jun1.Name = "Jun1"
        '
        'Jul1
        '
        Me.Jul1.HeaderText = "Jul"
        Me.Jul1.Name = "Jul1"
        '
        'Aug1
        '
        Me.Aug1.HeaderText = "Aug"
        Me.Aug1.Name = "Aug1"
        '
        'Sep1
        '
        Me.Sep1.HeaderText = "Sep"
        Me.Sep1.Name = "Sep1"
        '
        'Oct1
        '
        Me.Oct1.HeaderText = "Oct"
        Me.Oct1.Name = "Oct1"
        '
        'Nov1
        '
        Me.Nov1.HeaderText = "Nov"
        Me.Nov1.Name = "Nov1"
        '
        'Dec1
        '
        Me.Dec1.HeaderText = "Dec"
        Me.Dec1.Name = "Dec1"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DataGridView2)
        Me.TabPage2.Controls.Add(Me.TextBox1)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(892, 474)
        Me.TabPage2.TabIndex = 5
        Me.TabPage2.Text = "Array"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Hour2, Me.Jan2, Me.Feb2, Me.Mar2, Me.Apr2, Me.May2, Me.Jun2, Me.Jul2, Me.Aug2, Me.Sep2, Me.Oct2, Me.Nov2, Me.Dec2})
        Me.DataGridView2.Location = New System.Drawing.Point(3, 30)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.Size = New System.Drawing.Size(884, 438)
        Me.DataGridView2.TabIndex = 6
        '
        'Hour2
        '
        Me.Hour2.HeaderText = "Hour"
        Me.Hour2.Name = "Hour2"
        '
        'Jan2
        '
        Me.Jan2.HeaderText = "Jan"
        Me.Jan2.Name = "Jan2"
        '
        'Feb2
        '
        Me.Feb2.HeaderText = "Feb"
        Me.Feb2.Name = "Feb2"
        '
        'Mar2
        '
        Me.Mar2.HeaderText = "Mar"
        Me.Mar2.Name = "Mar2"
        '
        'Apr2
        '
        Me.Apr2.HeaderText = "Apr"
        Me.Apr2.Name = "Apr2"
        '
        'May2
        '
        Me.May2.HeaderText = "May"
        Me.May2.Name = "May2"
        '
        'Jun2
        '
        Me.Jun2.HeaderText = "Jun"
        Me.Jun2.Name = "Jun2"
        '
        'Jul2
        '
        Me.Jul2.HeaderText = "Jul"
        Me.Jul2.Name = "Jul2"
        '
        'Aug2
        '
        Me.Aug2.HeaderText = "Aug"
        Me.Aug2.Name = "Aug2"
        '
        'Sep2
        '
        Me.Sep2.HeaderText = "Sep"
        Me.Sep2.Name = "Sep2"
        '
        'Oct2
        '
        Me.Oct2.HeaderText = "Oct"
        Me.Oct2.Name = "Oct2"
        '
        'Nov2
        '
        Me.Nov2.HeaderText = "Nov"
        Me.Nov2.Name = "Nov2"
        '
        'Dec2
        '
        Me.Dec2.HeaderText = "Dec"
        Me.Dec2.Name = "Dec2"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(3, 5)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 7
        Me.TextBox1.Text = "Watts"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(110, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Array DC output at the maximum power point"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.DataGridView3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(892, 474)
        Me.TabPage3.TabIndex = 9
        Me.TabPage3.Text = "Air Temperature"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Hour3, Me.Jan3, Me.Feb3, Me.Mar3, Me.Apr3, Me.May3, Me.Jun3, Me.Jul3, Me.Aug3, Me.Sep3, Me.Oct3, Me.Nov3, Me.Dec3})
        Me.DataGridView3.Location = New System.Drawing.Point(3, 30)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.Size = New System.Drawing.Size(884, 438)
        Me.DataGridView3.TabIndex = 10
        '
        'Hour3
        '
        Me.Hour3.HeaderText = "Hour"
        Me.Hour3.Name = "Hour3"
        '
        'Jan3
        '
        Me.Jan3.HeaderText = "Jan"
        Me.Jan3.Name = "Jan3"
        '
        'Feb3
        '
        Me.Feb3.HeaderText = "Feb"
        Me.Feb3.Name = "Feb3"
        '
        'Mar3
        '
        Me.Mar3.HeaderText = "Mar"
        Me.Mar3.Name = "Mar3"
        '
        'Apr3
        '
        Me.Apr3.HeaderText = "Apr"
        Me.Apr3.Name = "Apr3"
        '
        'May3
        '
        Me.May3.HeaderText = "May"
        Me.May3.Name = "May3"
        '
        'Jun3
        '
        Me.Jun3.HeaderText = "Jun"
        Me.Jun3.Name = "Jun3"
        '
        'Jul3
        '
        Me.Jul3.HeaderText = "Jul"
        Me.Jul3.Name = "Jul3"
        '
        'Aug3
        '
        Me.Aug3.HeaderText = "Aug"
        Me.Aug3.Name = "Aug3"
        '
        'Sep3
        '
        Me.Sep3.HeaderText = "Sep"
        Me.Sep3.Name = "Sep3"
        '
        'Oct3
        '
        Me.Oct3.HeaderText = "Oct"
        Me.Oct3.Name = "Oct3"
        '
        'Nov3
        '
        Me.Nov3.HeaderText = "Nov"
        Me.Nov3.Name = "Nov3"
        '
        'Dec3
        '
        Me.Dec3.HeaderText = "Dec"
        Me.Dec3.Name = "Dec3"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.DataGridView4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(892, 474)
        Me.TabPage4.TabIndex = 11
        Me.TabPage4.Text = "Cell Temperature"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'DataGridView4
        '
        Me.DataGridView4.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Hour4, Me.Jan4, Me.Feb4, Me.Mar4, Me.Apr4, Me.May4, Me.Jun4, Me.Jul4, Me.Aug4, Me.Sep4, Me.Oct4, Me.Nov4, Me.Dec4})
        Me.DataGridView4.Location = New System.Drawing.Point(3, 30)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView4.ReadOnly = True
        Me.DataGridView4.RowHeadersVisible = False
        Me.DataGridView4.Size = New System.Drawing.Size(884, 438)
        Me.DataGridView4.TabIndex = 12
        '
        'Hour4
        '
        Me.Hour4.HeaderText = "Hour"
        Me.Hour4.Name = "Hour4"
        '
        'Jan4
        '
        Me.Jan4.HeaderText = "Jan"
        Me.Jan4.Name = "Jan4"
        '
        'Feb4
        '
        Me.Feb4.HeaderText = "Feb"
        Me.Feb4.Name = "Feb4"
        '
        'Mar4
        '
        Me.Mar4.HeaderText = "Mar"
        Me.Mar4.Name = "Mar4"
        '
        'Apr4
        '
        Me.Apr4.HeaderText = "Apr"
        Me.Apr4.Name = "Apr4"
        '
        'May4
        '
        Me.May4.HeaderText = "May"
        Me.May4.Name = "May4"
        '
        'Jun4
        '
        Me.Jun4.HeaderText = "Jun"
        Me.Jun4.Name = "Jun4"
        '
        'Jul4
        '
        Me.Jul4.HeaderText = "Jul"
        Me.Jul4.Name = "Jul4"
        '
        'Aug4
        '
        Me.Aug4.HeaderText = "Aug"
        Me.Aug4.Name = "Aug4"
        '
        'Sep4
        '
        Me.Sep4.HeaderText = "Sep"
        Me.Sep4.Name = "Sep4"
        '
        'Oct4
        '
        Me.Oct4.HeaderText = "Oct"
        Me.Oct4.Name = "Oct4"
        '
        'Nov4
        '
        Me.Nov4.HeaderText = "Nov"
        Me.Nov4.Name = "Nov4"
        '
        'Dec4
        '
        Me.Dec4.HeaderText = "Dec"
        Me.Dec4.Name = "Dec4"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.DataGridView5)
        Me.TabPage5.Controls.Add(Me.TextBox5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(892, 474)
        Me.TabPage5.TabIndex = 13
        Me.TabPage5.Text = "Voc"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'DataGridView5
        '
        Me.DataGridView5.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Hour5, Me.Jan5, Me.Feb5, Me.Mar5, Me.Apr5, Me.May5, Me.Jun5, Me.Jul5, Me.Aug5, Me.Sep5, Me.Oct5, Me.Nov5, Me.Dec5})
        Me.DataGridView5.Location = New System.Drawing.Point(3, 30)
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.AllowUserToAddRows = False
        Me.DataGridView5.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView5.ReadOnly = True
        Me.DataGridView5.RowHeadersVisible = False
        Me.DataGridView5.Size = New System.Drawing.Size(884, 438)
        Me.DataGridView5.TabIndex = 14
        '
        'Hour5
        '
        Me.Hour5.HeaderText = "Hour"
        Me.Hour5.Name = "Hour5"
        '
        'Jan5
        '
        Me.Jan5.HeaderText = "Jan"
        Me.Jan5.Name = "Jan5"
        '
        'Feb5
        '
        Me.Feb5.HeaderText = "Feb"
        Me.Feb5.Name = "Feb5"
        '
        'Mar5
        '
        Me.Mar5.HeaderText = "Mar"
        Me.Mar5.Name = "Mar5"
        '
        'Apr5
        '
        Me.Apr5.HeaderText = "Apr"
        Me.Apr5.Name = "Apr5"
        '
        'May5
        '
        Me.May5.HeaderText = "May"
        Me.May5.Name = "May5"
        '
        'Jun5
        '
        Me.Jun5.HeaderText = "Jun"
        Me.Jun5.Name = "Jun5"
        '
        'Jul5
        '
        Me.Jul5.HeaderText = "Jul"
        Me.Jul5.Name = "Jul5"
        '
        'Aug5
        '
        Me.Aug5.HeaderText = "Aug"
        Me.Aug5.Name = "Aug5"
        '
        'Sep5
        '
        Me.Sep5.HeaderText = "Sep"
        Me.Sep5.Name = "Sep5"
        '
        'Oct5
        '
        Me.Oct5.HeaderText = "Oct"
        Me.Oct5.Name = "Oct5"
        '
        'Nov5
        '
        Me.Nov5.HeaderText = "Nov"
        Me.Nov5.Name = "Nov5"
        '
        'Dec5
        '
        Me.Dec5.HeaderText = "Dec"
        Me.Dec5.Name = "Dec5"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(3, 5)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(100, 20)
        Me.TextBox5.TabIndex = 15
        Me.TextBox5.Text = "Volts"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.DataGridView6)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(892, 474)
        Me.TabPage6.TabIndex = 16
        Me.TabPage6.Text = "Volts"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'DataGridView6
        '
        Me.DataGridView6.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView6.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Hour6, Me.Jan6, Me.Feb6, Me.Mar6, Me.Apr6, Me.May6, Me.Jun6, Me.Jul6, Me.Aug6, Me.Sep6, Me.Oct6, Me.Nov6, Me.Dec6})
        Me.DataGridView6.Location = New System.Drawing.Point(3, 30)
        Me.DataGridView6.Name = "DataGridView6"
        Me.DataGridView6.AllowUserToAddRows = False
        Me.DataGridView6.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView6.ReadOnly = True
        Me.DataGridView6.RowHeadersVisible = False
        Me.DataGridView6.Size = New System.Drawing.Size(884, 438)
        Me.DataGridView6.TabIndex = 17
        '
        'Hour6
        '
        Me.Hour6.HeaderText = "Hour"
        Me.Hour6.Name = "Hour6"
        '
        'Jan6
        '
        Me.Jan6.HeaderText = "Jan"
        Me.Jan6.Name = "Jan6"
        '
        'Feb6
        '
        Me.Feb6.HeaderText = "Feb"
        Me.Feb6.Name = "Feb6"
        '
        'Mar6
        '
        Me.Mar6.HeaderText = "Mar"
        Me.Mar6.Name = "Mar6"
        '
        'Apr6
        '
        Me.Apr6.HeaderText = "Apr"
        Me.Apr6.Name = "Apr6"
        '
        'May6
        '
        Me.May6.HeaderText = "May"
        Me.May6.Name = "May6"
        '
        'Jun6
        '
        Me.Jun6.HeaderText = "Jun"
        Me.Jun6.Name = "Jun6"
        '
        'Jul6
        '
        Me.Jul6.HeaderText = "Jul"
        Me.Jul6.Name = "Jul6"
        '
        'Aug6
        '
        Me.Aug6.HeaderText = "Aug"
        Me.Aug6.Name = "Aug6"
        '
        'Sep6
        '
        Me.Sep6.HeaderText = "Sep"
        Me.Sep6.Name = "Sep6"
        '
        'Oct6
        '
        Me.Oct6.HeaderText = "Oct"
        Me.Oct6.Name = "Oct6"
        '
        'Nov6
        '
        Me.Nov6.HeaderText = "Nov"
        Me.Nov6.Name = "Nov6"
        '
        'Dec6
        '
        Me.Dec6.HeaderText = "Dec"
        Me.Dec6.Name = "Dec6"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.DataGridView7)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(892, 474)
        Me.TabPage7.TabIndex = 18
        Me.TabPage7.Text = "Amps"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'DataGridView7
        '
        Me.DataGridView7.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView7.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Hour7, Me.Jan7, Me.Feb7, Me.Mar7, Me.Apr7, Me.May7, Me.Jun7, Me.Jul7, Me.Aug7, Me.Sep7, Me.Oct7, Me.Nov7, Me.Dec7})
        Me.DataGridView7.Location = New System.Drawing.Point(3, 30)
        Me.DataGridView7.Name = "DataGridView7"
        Me.DataGridView7.AllowUserToAddRows = False
        Me.DataGridView7.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView7.ReadOnly = True
        Me.DataGridView7.RowHeadersVisible = False
        Me.DataGridView7.Size = New System.Drawing.Size(884, 438)
        Me.DataGridView7.TabIndex = 19
        '
        'Hour7
        '
        Me.Hour7.HeaderText = "Hour"
        Me.Hour7.Name = "Hour7"
        '
        'Jan7
        '
        Me.Jan7.HeaderText = "Jan"
        Me.Jan7.Name = "Jan7"
        '
        'Feb7
        '
        Me.Feb7.HeaderText = "Feb"
        Me.Feb7.Name = "Feb7"
        '
        'Mar7
        '
        Me.Mar7.HeaderText = "Mar"
        Me.Mar7.Name = "Mar7"
        '
        'Apr7
        '
        Me.Apr7.HeaderText = "Apr"
        Me.Apr7.Name = "Apr7"
        '
        'May7
        '
        Me.May7.HeaderText = "May"
        Me.May7.Name = "May7"
        '
        'Jun7
        '
        Me.Jun7.HeaderText = "Jun"
        Me.Jun7.Name = "Jun7"
        '
        'Jul7
        '
        Me.Jul7.HeaderText = "Jul"
        Me.Jul7.Name = "Jul7"
        '
        'Aug7
        '
        Me.Aug7.HeaderText = "Aug"
        Me.Aug7.Name = "Aug7"
        '
        'Sep7
        '
        Me.Sep7.HeaderText = "Sep"
        Me.Sep7.Name = "Sep7"
        '
        'Oct7
        '
        Me.Oct7.HeaderText = "Oct"
        Me.Oct7.Name = "Oct7"
        '
        'Nov7
        '
        Me.Nov7.HeaderText = "Nov"
        Me.Nov7.Name = "Nov7"
        '
        'Dec7
        '
        Me.Dec7.HeaderText = "Dec"
        Me.Dec7.Name = "Dec7"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.DataGridView8)
        Me.TabPage8.Controls.Add(Me.TextBox2)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(892, 474)
        Me.TabPage8.TabIndex = 20
        Me.TabPage8.Text = "AC Watts"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'DataGridView8
        '
        Me.DataGridView8.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView8.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView8.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Hour8, Me.Jan8, Me.Feb8, Me.Mar8, Me.Apr8, Me.May8, Me.Jun8, Me.Jul8, Me.Aug8, Me.Sep8, Me.Oct8, Me.Nov8, Me.Dec8})
        Me.DataGridView8.Location = New System.Drawing.Point(3, 30)
        Me.DataGridView8.Name = "DataGridView8"
        Me.DataGridView8.AllowUserToAddRows = False
        Me.DataGridView8.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView8.ReadOnly = True
        Me.DataGridView8.RowHeadersVisible = False
        Me.DataGridView8.Size = New System.Drawing.Size(884, 438)
        Me.DataGridView8.TabIndex = 21
        '
        'Hour8
        '
        Me.Hour8.HeaderText = "Hour"
        Me.Hour8.Name = "Hour8"
        '
        'Jan8
        '
        Me.Jan8.HeaderText = "Jan"
        Me.Jan8.Name = "Jan8"
        '
        'Feb8
        '
        Me.Feb8.HeaderText = "Feb"
        Me.Feb8.Name = "Feb8"
        '
        'Mar8
        '
        Me.Mar8.HeaderText = "Mar"
        Me.Mar8.Name = "Mar8"
        '
        'Apr8
        '
        Me.Apr8.HeaderText = "Apr"
        Me.Apr8.Name = "Apr8"
        '
        'May8
        '
        Me.May8.HeaderText = "May"
        Me.May8.Name = "May8"
        '
        'Jun8
        '
        Me.Jun8.HeaderText = "Jun"
        Me.Jun8.Name = "Jun8"
        '
        'Jul8
        '
        Me.Jul8.HeaderText = "Jul"
        Me.Jul8.Name = "Jul8"
        '
        'Aug8
        '
        Me.Aug8.HeaderText = "Aug"
        Me.Aug8.Name = "Aug8"
        '
        'Sep8
        '
        Me.Sep8.HeaderText = "Sep"
        Me.Sep8.Name = "Sep8"
        '
        'Oct8
        '
        Me.Oct8.HeaderText = "Oct"
        Me.Oct8.Name = "Oct8"
        '
        'Nov8
        '
        Me.Nov8.HeaderText = "Nov"
        Me.Nov8.Name = "Nov8"
        '
        'Dec8
        '
        Me.Dec8.HeaderText = "Dec"
        Me.Dec8.Name = "Dec8"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(3, 5)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 22
        Me.TextBox2.Text = "Watts"
        '
        'FormHr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(924, 542)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Name = "FormHr"
        Me.Text = "PowerSwift™ - Hourly Tables"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Hour1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jan1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Feb1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mar1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Apr1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents May1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jun1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jul1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Aug1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sep1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Oct1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nov1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dec1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Hour2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jan2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Feb2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mar2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Apr2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents May2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jun2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jul2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Aug2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sep2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Oct2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nov2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dec2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Hour3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jan3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Feb3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mar3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Apr3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents May3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jun3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jul3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Aug3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sep3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Oct3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nov3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dec3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Hour4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jan4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Feb4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mar4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Apr4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents May4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jun4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jul4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Aug4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sep4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Oct4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nov4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dec4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Hour5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jan5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Feb5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mar5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Apr5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents May5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jun5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jul5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Aug5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sep5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Oct5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nov5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dec5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Hour6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jan6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Feb6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mar6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Apr6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents May6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jun6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jul6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Aug6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sep6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Oct6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nov6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dec6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Hour7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jan7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Feb7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mar7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Apr7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents May7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jun7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jul7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Aug7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sep7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Oct7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nov7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dec7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Hour8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jan8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Feb8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mar8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Apr8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents May8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jun8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jul8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Aug8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sep8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Oct8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nov8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dec8 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
