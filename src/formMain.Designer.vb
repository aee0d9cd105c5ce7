<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formMain
    Inherits System.Windows.Forms.Form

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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formMain))
        Me.txtX = New System.Windows.Forms.TextBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.line_xy = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.mark_z = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.mark_xy = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.led_r2 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.led_l2 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.led_r1 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.led_l1 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.OvalShape1 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.led_o = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.led_triangle = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.led_square = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.led_x = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lbl_select = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lbl_start = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lbl_l1 = New System.Windows.Forms.Label
        Me.lbl_r1 = New System.Windows.Forms.Label
        Me.lbl_l2 = New System.Windows.Forms.Label
        Me.lbl_r2 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.lbl_left = New System.Windows.Forms.Label
        Me.lbl_right = New System.Windows.Forms.Label
        Me.lbl_home = New System.Windows.Forms.Label
        Me.txtPov = New System.Windows.Forms.TextBox
        Me.txtJoyInfo = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtY = New System.Windows.Forms.TextBox
        Me.txtZ = New System.Windows.Forms.TextBox
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.cmbJoystick = New System.Windows.Forms.ComboBox
        Me.lblDevices = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'txtX
        '
        Me.txtX.BackColor = System.Drawing.Color.White
        Me.txtX.Location = New System.Drawing.Point(42, 129)
        Me.txtX.Name = "txtX"
        Me.txtX.ReadOnly = True
        Me.txtX.Size = New System.Drawing.Size(79, 20)
        Me.txtX.TabIndex = 0
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.line_xy, Me.LineShape7, Me.LineShape6, Me.mark_z, Me.RectangleShape3, Me.mark_xy, Me.RectangleShape2, Me.LineShape5, Me.LineShape4, Me.led_r2, Me.led_l2, Me.led_r1, Me.led_l1, Me.OvalShape1, Me.LineShape3, Me.LineShape2, Me.LineShape1, Me.led_o, Me.led_triangle, Me.RectangleShape1, Me.led_square, Me.led_x})
        Me.ShapeContainer1.Size = New System.Drawing.Size(700, 261)
        Me.ShapeContainer1.TabIndex = 2
        Me.ShapeContainer1.TabStop = False
        '
        'line_xy
        '
        Me.line_xy.BorderColor = System.Drawing.Color.Silver
        Me.line_xy.Name = "line_xy"
        Me.line_xy.X1 = 46
        Me.line_xy.X2 = 98
        Me.line_xy.Y1 = 96
        Me.line_xy.Y2 = 104
        '
        'LineShape7
        '
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 120
        Me.LineShape7.X2 = 135
        Me.LineShape7.Y1 = 190
        Me.LineShape7.Y2 = 190
        '
        'LineShape6
        '
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 136
        Me.LineShape6.X2 = 136
        Me.LineShape6.Y1 = 120
        Me.LineShape6.Y2 = 190
        '
        'mark_z
        '
        Me.mark_z.FillColor = System.Drawing.Color.LightSeaGreen
        Me.mark_z.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.mark_z.Location = New System.Drawing.Point(132, 65)
        Me.mark_z.Name = "mark_z"
        Me.mark_z.Size = New System.Drawing.Size(10, 10)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.FillColor = System.Drawing.Color.White
        Me.RectangleShape3.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape3.Location = New System.Drawing.Point(125, 20)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(23, 100)
        '
        'mark_xy
        '
        Me.mark_xy.FillColor = System.Drawing.Color.DarkOrange
        Me.mark_xy.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.mark_xy.Location = New System.Drawing.Point(65, 65)
        Me.mark_xy.Name = "mark_xy"
        Me.mark_xy.Size = New System.Drawing.Size(10, 10)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.FillColor = System.Drawing.Color.White
        Me.RectangleShape2.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape2.Location = New System.Drawing.Point(20, 20)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(100, 100)
        '
        'LineShape5
        '
        Me.LineShape5.BorderWidth = 2
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 287
        Me.LineShape5.X2 = 272
        Me.LineShape5.Y1 = 54
        Me.LineShape5.Y2 = 77
        '
        'LineShape4
        '
        Me.LineShape4.BorderWidth = 2
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 273
        Me.LineShape4.X2 = 287
        Me.LineShape4.Y1 = 55
        Me.LineShape4.Y2 = 77
        '
        'led_r2
        '
        Me.led_r2.BackColor = System.Drawing.Color.Transparent
        Me.led_r2.BorderWidth = 2
        Me.led_r2.FillColor = System.Drawing.Color.Transparent
        Me.led_r2.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.led_r2.Location = New System.Drawing.Point(367, 124)
        Me.led_r2.Name = "led_r2"
        Me.led_r2.Size = New System.Drawing.Size(50, 50)
        '
        'led_l2
        '
        Me.led_l2.BackColor = System.Drawing.Color.Transparent
        Me.led_l2.BorderWidth = 2
        Me.led_l2.FillColor = System.Drawing.Color.Transparent
        Me.led_l2.FillGradientColor = System.Drawing.Color.Transparent
        Me.led_l2.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.led_l2.Location = New System.Drawing.Point(311, 124)
        Me.led_l2.Name = "OvalShape4"
        Me.led_l2.Size = New System.Drawing.Size(50, 50)
        '
        'led_r1
        '
        Me.led_r1.BackColor = System.Drawing.Color.Transparent
        Me.led_r1.BorderWidth = 2
        Me.led_r1.FillColor = System.Drawing.Color.Transparent
        Me.led_r1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.led_r1.Location = New System.Drawing.Point(255, 124)
        Me.led_r1.Name = "led_r1"
        Me.led_r1.Size = New System.Drawing.Size(50, 50)
        '
        'led_l1
        '
        Me.led_l1.BackColor = System.Drawing.Color.Transparent
        Me.led_l1.BorderWidth = 2
        Me.led_l1.FillColor = System.Drawing.Color.Transparent
        Me.led_l1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.led_l1.Location = New System.Drawing.Point(199, 124)
        Me.led_l1.Name = "led_l1"
        Me.led_l1.Size = New System.Drawing.Size(50, 50)
        '
        'OvalShape1
        '
        Me.OvalShape1.BorderWidth = 2
        Me.OvalShape1.Location = New System.Drawing.Point(324, 53)
        Me.OvalShape1.Name = "OvalShape1"
        Me.OvalShape1.Size = New System.Drawing.Size(25, 25)
        '
        'LineShape3
        '
        Me.LineShape3.BorderWidth = 2
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 378
        Me.LineShape3.X2 = 406
        Me.LineShape3.Y1 = 73
        Me.LineShape3.Y2 = 73
        '
        'LineShape2
        '
        Me.LineShape2.BorderWidth = 2
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 392
        Me.LineShape2.X2 = 377
        Me.LineShape2.Y1 = 51
        Me.LineShape2.Y2 = 74
        '
        'LineShape1
        '
        Me.LineShape1.BorderWidth = 2
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 392
        Me.LineShape1.X2 = 406
        Me.LineShape1.Y1 = 51
        Me.LineShape1.Y2 = 73
        '
        'led_o
        '
        Me.led_o.BackColor = System.Drawing.Color.Transparent
        Me.led_o.BorderWidth = 2
        Me.led_o.FillColor = System.Drawing.Color.Transparent
        Me.led_o.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.led_o.Location = New System.Drawing.Point(311, 40)
        Me.led_o.Name = "led_o"
        Me.led_o.Size = New System.Drawing.Size(50, 50)
        '
        'led_triangle
        '
        Me.led_triangle.BackColor = System.Drawing.Color.Transparent
        Me.led_triangle.BorderWidth = 2
        Me.led_triangle.FillColor = System.Drawing.Color.Transparent
        Me.led_triangle.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.led_triangle.Location = New System.Drawing.Point(367, 40)
        Me.led_triangle.Name = "led_triangle"
        Me.led_triangle.Size = New System.Drawing.Size(50, 50)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape1.BorderWidth = 2
        Me.RectangleShape1.FillColor = System.Drawing.Color.Transparent
        Me.RectangleShape1.FillGradientColor = System.Drawing.Color.Transparent
        Me.RectangleShape1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape1.Location = New System.Drawing.Point(213, 54)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(22, 22)
        '
        'led_square
        '
        Me.led_square.BackColor = System.Drawing.Color.Transparent
        Me.led_square.BorderWidth = 2
        Me.led_square.FillColor = System.Drawing.Color.Transparent
        Me.led_square.FillGradientColor = System.Drawing.Color.Transparent
        Me.led_square.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.led_square.Location = New System.Drawing.Point(199, 40)
        Me.led_square.Name = "led_square"
        Me.led_square.Size = New System.Drawing.Size(50, 50)
        '
        'led_x
        '
        Me.led_x.BackColor = System.Drawing.Color.Transparent
        Me.led_x.BorderWidth = 2
        Me.led_x.FillColor = System.Drawing.Color.Transparent
        Me.led_x.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.led_x.Location = New System.Drawing.Point(255, 40)
        Me.led_x.Name = "led_x"
        Me.led_x.Size = New System.Drawing.Size(50, 50)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label2.Location = New System.Drawing.Point(215, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 24)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label3.Location = New System.Drawing.Point(271, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 24)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label4.Location = New System.Drawing.Point(326, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 24)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "3"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label5.Location = New System.Drawing.Point(383, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 24)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "4"
        '
        'lbl_select
        '
        Me.lbl_select.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_select.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_select.Location = New System.Drawing.Point(169, 205)
        Me.lbl_select.Name = "lbl_select"
        Me.lbl_select.Size = New System.Drawing.Size(56, 31)
        Me.lbl_select.TabIndex = 8
        Me.lbl_select.Text = "SELECT"
        Me.lbl_select.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label6.Location = New System.Drawing.Point(188, 181)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 24)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "9"
        '
        'lbl_start
        '
        Me.lbl_start.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_start.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_start.Location = New System.Drawing.Point(225, 205)
        Me.lbl_start.Name = "lbl_start"
        Me.lbl_start.Size = New System.Drawing.Size(56, 31)
        Me.lbl_start.TabIndex = 10
        Me.lbl_start.Text = "START"
        Me.lbl_start.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label8.Location = New System.Drawing.Point(240, 181)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 24)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "10"
        '
        'lbl_l1
        '
        Me.lbl_l1.AutoSize = True
        Me.lbl_l1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_l1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_l1.Location = New System.Drawing.Point(210, 136)
        Me.lbl_l1.Name = "lbl_l1"
        Me.lbl_l1.Size = New System.Drawing.Size(30, 24)
        Me.lbl_l1.TabIndex = 12
        Me.lbl_l1.Text = "L1"
        '
        'lbl_r1
        '
        Me.lbl_r1.AutoSize = True
        Me.lbl_r1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_r1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_r1.Location = New System.Drawing.Point(264, 136)
        Me.lbl_r1.Name = "lbl_r1"
        Me.lbl_r1.Size = New System.Drawing.Size(33, 24)
        Me.lbl_r1.TabIndex = 13
        Me.lbl_r1.Text = "R1"
        '
        'lbl_l2
        '
        Me.lbl_l2.AutoSize = True
        Me.lbl_l2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_l2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_l2.Location = New System.Drawing.Point(322, 136)
        Me.lbl_l2.Name = "lbl_l2"
        Me.lbl_l2.Size = New System.Drawing.Size(30, 24)
        Me.lbl_l2.TabIndex = 14
        Me.lbl_l2.Text = "L2"
        '
        'lbl_r2
        '
        Me.lbl_r2.AutoSize = True
        Me.lbl_r2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_r2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_r2.Location = New System.Drawing.Point(377, 137)
        Me.lbl_r2.Name = "lbl_r2"
        Me.lbl_r2.Size = New System.Drawing.Size(33, 24)
        Me.lbl_r2.TabIndex = 15
        Me.lbl_r2.Text = "R2"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label12.Location = New System.Drawing.Point(215, 96)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(20, 24)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "5"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label13.Location = New System.Drawing.Point(271, 96)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(20, 24)
        Me.Label13.TabIndex = 17
        Me.Label13.Text = "6"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label14.Location = New System.Drawing.Point(327, 96)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(20, 24)
        Me.Label14.TabIndex = 18
        Me.Label14.Text = "7"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label15.Location = New System.Drawing.Point(383, 96)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(20, 24)
        Me.Label15.TabIndex = 19
        Me.Label15.Text = "8"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label16.Location = New System.Drawing.Point(297, 181)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(30, 24)
        Me.Label16.TabIndex = 20
        Me.Label16.Text = "11"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label17.Location = New System.Drawing.Point(350, 181)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(30, 24)
        Me.Label17.TabIndex = 21
        Me.Label17.Text = "12"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label18.Location = New System.Drawing.Point(405, 181)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(30, 24)
        Me.Label18.TabIndex = 22
        Me.Label18.Text = "13"
        '
        'lbl_left
        '
        Me.lbl_left.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_left.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_left.Location = New System.Drawing.Point(281, 205)
        Me.lbl_left.Name = "lbl_left"
        Me.lbl_left.Size = New System.Drawing.Size(56, 31)
        Me.lbl_left.TabIndex = 23
        Me.lbl_left.Text = "LEFT STICK"
        Me.lbl_left.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_right
        '
        Me.lbl_right.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_right.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_right.Location = New System.Drawing.Point(337, 205)
        Me.lbl_right.Name = "lbl_right"
        Me.lbl_right.Size = New System.Drawing.Size(56, 31)
        Me.lbl_right.TabIndex = 24
        Me.lbl_right.Text = "RIGHT STICK"
        Me.lbl_right.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_home
        '
        Me.lbl_home.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_home.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_home.Location = New System.Drawing.Point(393, 205)
        Me.lbl_home.Name = "lbl_home"
        Me.lbl_home.Size = New System.Drawing.Size(56, 31)
        Me.lbl_home.TabIndex = 25
        Me.lbl_home.Text = "HOME"
        Me.lbl_home.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtPov
        '
        Me.txtPov.BackColor = System.Drawing.Color.White
        Me.txtPov.Location = New System.Drawing.Point(42, 207)
        Me.txtPov.Name = "txtPov"
        Me.txtPov.ReadOnly = True
        Me.txtPov.Size = New System.Drawing.Size(79, 20)
        Me.txtPov.TabIndex = 26
        '
        'txtJoyInfo
        '
        Me.txtJoyInfo.BackColor = System.Drawing.Color.White
        Me.txtJoyInfo.Location = New System.Drawing.Point(455, 67)
        Me.txtJoyInfo.Multiline = True
        Me.txtJoyInfo.Name = "txtJoyInfo"
        Me.txtJoyInfo.ReadOnly = True
        Me.txtJoyInfo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtJoyInfo.Size = New System.Drawing.Size(233, 169)
        Me.txtJoyInfo.TabIndex = 27
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(22, 132)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(14, 13)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "X"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(22, 158)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(14, 13)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "Y"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(22, 184)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(14, 13)
        Me.Label9.TabIndex = 30
        Me.Label9.Text = "Z"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(7, 210)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 13)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "POV"
        '
        'txtY
        '
        Me.txtY.BackColor = System.Drawing.Color.White
        Me.txtY.Location = New System.Drawing.Point(42, 155)
        Me.txtY.Name = "txtY"
        Me.txtY.ReadOnly = True
        Me.txtY.Size = New System.Drawing.Size(79, 20)
        Me.txtY.TabIndex = 32
        '
        'txtZ
        '
        Me.txtZ.BackColor = System.Drawing.Color.White
        Me.txtZ.Location = New System.Drawing.Point(42, 181)
        Me.txtZ.Name = "txtZ"
        Me.txtZ.ReadOnly = True
        Me.txtZ.Size = New System.Drawing.Size(79, 20)
        Me.txtZ.TabIndex = 33
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(456, 245)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(245, 13)
        Me.LinkLabel1.TabIndex = 34
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "© 2010 Jane Doe - www.author-site.example"
        '
        'cmbJoystick
        '
        Me.cmbJoystick.FormattingEnabled = True
        Me.cmbJoystick.Location = New System.Drawing.Point(455, 27)
        Me.cmbJoystick.Name = "cmbJoystick"
        Me.cmbJoystick.Size = New System.Drawing.Size(233, 21)
        Me.cmbJoystick.TabIndex = 35
        '
        'lblDevices
        '
        Me.lblDevices.AutoSize = True
        Me.lblDevices.Location = New System.Drawing.Point(452, 12)
        Me.lblDevices.Name = "lblDevices"
        Me.lblDevices.Size = New System.Drawing.Size(45, 13)
        Me.lblDevices.TabIndex = 36
        Me.lblDevices.Text = "Label11"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(452, 51)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(93, 13)
        Me.Label11.TabIndex = 37
        Me.Label11.Text = "Device properties:"
        '
        'formMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 261)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lblDevices)
        Me.Controls.Add(Me.cmbJoystick)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.txtZ)
        Me.Controls.Add(Me.txtY)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtJoyInfo)
        Me.Controls.Add(Me.txtPov)
        Me.Controls.Add(Me.lbl_home)
        Me.Controls.Add(Me.lbl_right)
        Me.Controls.Add(Me.lbl_left)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lbl_r2)
        Me.Controls.Add(Me.lbl_l2)
        Me.Controls.Add(Me.lbl_r1)
        Me.Controls.Add(Me.lbl_l1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lbl_start)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lbl_select)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtX)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "formMain"
        Me.Text = "TEXT"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtX As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents led_x As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents led_square As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents led_o As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents led_triangle As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents OvalShape1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbl_select As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lbl_start As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents led_r2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents led_l2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents led_r1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents led_l1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents lbl_l1 As System.Windows.Forms.Label
    Friend WithEvents lbl_r1 As System.Windows.Forms.Label
    Friend WithEvents lbl_l2 As System.Windows.Forms.Label
    Friend WithEvents lbl_r2 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lbl_left As System.Windows.Forms.Label
    Friend WithEvents lbl_right As System.Windows.Forms.Label
    Friend WithEvents lbl_home As System.Windows.Forms.Label
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents txtPov As System.Windows.Forms.TextBox
    Friend WithEvents txtJoyInfo As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtY As System.Windows.Forms.TextBox
    Friend WithEvents txtZ As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents mark_xy As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents mark_z As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents line_xy As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents cmbJoystick As System.Windows.Forms.ComboBox
    Friend WithEvents lblDevices As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label

End Class
