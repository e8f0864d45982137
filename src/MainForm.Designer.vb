<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtFlowRate = New System.Windows.Forms.TextBox()
        Me.TxtDia = New System.Windows.Forms.TextBox()
        Me.TxtVelocity = New System.Windows.Forms.TextBox()
        Me.TxtFriction = New System.Windows.Forms.TextBox()
        Me.TxtDuctLen = New System.Windows.Forms.TextBox()
        Me.TxtPreDrop = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LblF12 = New System.Windows.Forms.Label()
        Me.LblF11 = New System.Windows.Forms.Label()
        Me.LblF10 = New System.Windows.Forms.Label()
        Me.LblF9 = New System.Windows.Forms.Label()
        Me.LblF8 = New System.Windows.Forms.Label()
        Me.LblF7 = New System.Windows.Forms.Label()
        Me.LblF5 = New System.Windows.Forms.Label()
        Me.LblF6 = New System.Windows.Forms.Label()
        Me.LblF4 = New System.Windows.Forms.Label()
        Me.LblF3 = New System.Windows.Forms.Label()
        Me.LblF2 = New System.Windows.Forms.Label()
        Me.LblF1 = New System.Windows.Forms.Label()
        Me.LblR12 = New System.Windows.Forms.Label()
        Me.LblR11 = New System.Windows.Forms.Label()
        Me.LblR10 = New System.Windows.Forms.Label()
        Me.LblR8 = New System.Windows.Forms.Label()
        Me.LblR9 = New System.Windows.Forms.Label()
        Me.LblR7 = New System.Windows.Forms.Label()
        Me.LblR6 = New System.Windows.Forms.Label()
        Me.LblR5 = New System.Windows.Forms.Label()
        Me.LblR4 = New System.Windows.Forms.Label()
        Me.LblR3 = New System.Windows.Forms.Label()
        Me.LblR2 = New System.Windows.Forms.Label()
        Me.LblR1 = New System.Windows.Forms.Label()
        Me.Lbl12 = New System.Windows.Forms.Label()
        Me.Lbl11 = New System.Windows.Forms.Label()
        Me.Lbl10 = New System.Windows.Forms.Label()
        Me.Lbl9 = New System.Windows.Forms.Label()
        Me.Lbl8 = New System.Windows.Forms.Label()
        Me.Lbl7 = New System.Windows.Forms.Label()
        Me.Lbl5 = New System.Windows.Forms.Label()
        Me.Lbl6 = New System.Windows.Forms.Label()
        Me.Lbl4 = New System.Windows.Forms.Label()
        Me.Lbl3 = New System.Windows.Forms.Label()
        Me.Lbl2 = New System.Windows.Forms.Label()
        Me.Lbl1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.LightGray
        Me.Label1.Location = New System.Drawing.Point(6, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Flow rate"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.LightGray
        Me.Label2.Location = New System.Drawing.Point(6, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Diameter"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.LightGray
        Me.Label3.Location = New System.Drawing.Point(6, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Velocity"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.LightGray
        Me.Label4.Location = New System.Drawing.Point(6, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 17)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Friction rate"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.LightGray
        Me.Label5.Location = New System.Drawing.Point(6, 118)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 17)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Duct length"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.LightGray
        Me.Label6.Location = New System.Drawing.Point(6, 144)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(101, 17)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Pressure drop"
        '
        'TxtFlowRate
        '
        Me.TxtFlowRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TxtFlowRate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtFlowRate.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFlowRate.ForeColor = System.Drawing.Color.Yellow
        Me.TxtFlowRate.Location = New System.Drawing.Point(127, 14)
        Me.TxtFlowRate.Name = "TxtFlowRate"
        Me.TxtFlowRate.Size = New System.Drawing.Size(73, 18)
        Me.TxtFlowRate.TabIndex = 0
        Me.TxtFlowRate.Text = "1000"
        Me.TxtFlowRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtDia
        '
        Me.TxtDia.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TxtDia.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtDia.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDia.ForeColor = System.Drawing.Color.Yellow
        Me.TxtDia.Location = New System.Drawing.Point(127, 40)
        Me.TxtDia.Name = "TxtDia"
        Me.TxtDia.Size = New System.Drawing.Size(73, 18)
        Me.TxtDia.TabIndex = 1
        Me.TxtDia.Text = "13.9"
        Me.TxtDia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtVelocity
        '
        Me.TxtVelocity.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TxtVelocity.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtVelocity.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtVelocity.ForeColor = System.Drawing.Color.Yellow
        Me.TxtVelocity.Location = New System.Drawing.Point(127, 66)
        Me.TxtVelocity.Name = "TxtVelocity"
        Me.TxtVelocity.Size = New System.Drawing.Size(73, 18)
        Me.TxtVelocity.TabIndex = 2
        Me.TxtVelocity.Text = "948"
        Me.TxtVelocity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtFriction
        '
        Me.TxtFriction.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TxtFriction.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtFriction.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFriction.ForeColor = System.Drawing.Color.Yellow
        Me.TxtFriction.Location = New System.Drawing.Point(127, 92)
        Me.TxtFriction.Name = "TxtFriction"
        Me.TxtFriction.Size = New System.Drawing.Size(73, 18)
        Me.TxtFriction.TabIndex = 3
        Me.TxtFriction.Text = "0.1000"
        Me.TxtFriction.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtDuctLen
        '
        Me.TxtDuctLen.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TxtDuctLen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtDuctLen.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDuctLen.ForeColor = System.Drawing.Color.Yellow
        Me.TxtDuctLen.Location = New System.Drawing.Point(127, 118)
        Me.TxtDuctLen.Name = "TxtDuctLen"
        Me.TxtDuctLen.Size = New System.Drawing.Size(73, 18)
        Me.TxtDuctLen.TabIndex = 4
        Me.TxtDuctLen.Text = "100"
        Me.TxtDuctLen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtPreDrop
        '
        Me.TxtPreDrop.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TxtPreDrop.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtPreDrop.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPreDrop.ForeColor = System.Drawing.Color.Yellow
        Me.TxtPreDrop.Location = New System.Drawing.Point(127, 144)
        Me.TxtPreDrop.Name = "TxtPreDrop"
        Me.TxtPreDrop.Size = New System.Drawing.Size(73, 18)
        Me.TxtPreDrop.TabIndex = 5
        Me.TxtPreDrop.TabStop = False
        Me.TxtPreDrop.Text = "0.1000"
        Me.TxtPreDrop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Controls.Add(Me.TxtPreDrop)
        Me.Panel1.Controls.Add(Me.TxtFlowRate)
        Me.Panel1.Controls.Add(Me.TxtDuctLen)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.TxtFriction)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.TxtVelocity)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.TxtDia)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Location = New System.Drawing.Point(5, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(208, 177)
        Me.Panel1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.Controls.Add(Me.LblF12)
        Me.Panel2.Controls.Add(Me.LblF11)
        Me.Panel2.Controls.Add(Me.LblF10)
        Me.Panel2.Controls.Add(Me.LblF9)
        Me.Panel2.Controls.Add(Me.LblF8)
        Me.Panel2.Controls.Add(Me.LblF7)
        Me.Panel2.Controls.Add(Me.LblF5)
        Me.Panel2.Controls.Add(Me.LblF6)
        Me.Panel2.Controls.Add(Me.LblF4)
        Me.Panel2.Controls.Add(Me.LblF3)
        Me.Panel2.Controls.Add(Me.LblF2)
        Me.Panel2.Controls.Add(Me.LblF1)
        Me.Panel2.Controls.Add(Me.LblR12)
        Me.Panel2.Controls.Add(Me.LblR11)
        Me.Panel2.Controls.Add(Me.LblR10)
        Me.Panel2.Controls.Add(Me.LblR8)
        Me.Panel2.Controls.Add(Me.LblR9)
        Me.Panel2.Controls.Add(Me.LblR7)
        Me.Panel2.Controls.Add(Me.LblR6)
        Me.Panel2.Controls.Add(Me.LblR5)
        Me.Panel2.Controls.Add(Me.LblR4)
        Me.Panel2.Controls.Add(Me.LblR3)
        Me.Panel2.Controls.Add(Me.LblR2)
        Me.Panel2.Controls.Add(Me.LblR1)
        Me.Panel2.Controls.Add(Me.Lbl12)
        Me.Panel2.Controls.Add(Me.Lbl11)
        Me.Panel2.Controls.Add(Me.Lbl10)
        Me.Panel2.Controls.Add(Me.Lbl9)
        Me.Panel2.Controls.Add(Me.Lbl8)
        Me.Panel2.Controls.Add(Me.Lbl7)
        Me.Panel2.Controls.Add(Me.Lbl5)
        Me.Panel2.Controls.Add(Me.Lbl6)
        Me.Panel2.Controls.Add(Me.Lbl4)
        Me.Panel2.Controls.Add(Me.Lbl3)
        Me.Panel2.Controls.Add(Me.Lbl2)
        Me.Panel2.Controls.Add(Me.Lbl1)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Location = New System.Drawing.Point(5, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(228, 355)
        Me.Panel2.TabIndex = 3
        '
        'LblF12
        '
        Me.LblF12.AutoSize = True
        Me.LblF12.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblF12.ForeColor = System.Drawing.Color.LightGray
        Me.LblF12.Location = New System.Drawing.Point(141, 327)
        Me.LblF12.Name = "LblF12"
        Me.LblF12.Size = New System.Drawing.Size(69, 17)
        Me.LblF12.TabIndex = 49
        Me.LblF12.Text = "Flow rate"
        '
        'LblF11
        '
        Me.LblF11.AutoSize = True
        Me.LblF11.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblF11.ForeColor = System.Drawing.Color.LightGray
        Me.LblF11.Location = New System.Drawing.Point(141, 301)
        Me.LblF11.Name = "LblF11"
        Me.LblF11.Size = New System.Drawing.Size(69, 17)
        Me.LblF11.TabIndex = 48
        Me.LblF11.Text = "Flow rate"
        '
        'LblF10
        '
        Me.LblF10.AutoSize = True
        Me.LblF10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblF10.ForeColor = System.Drawing.Color.LightGray
        Me.LblF10.Location = New System.Drawing.Point(141, 275)
        Me.LblF10.Name = "LblF10"
        Me.LblF10.Size = New System.Drawing.Size(69, 17)
        Me.LblF10.TabIndex = 47
        Me.LblF10.Text = "Flow rate"
        '
        'LblF9
        '
        Me.LblF9.AutoSize = True
        Me.LblF9.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblF9.ForeColor = System.Drawing.Color.LightGray
        Me.LblF9.Location = New System.Drawing.Point(141, 249)
        Me.LblF9.Name = "LblF9"
        Me.LblF9.Size = New System.Drawing.Size(69, 17)
        Me.LblF9.TabIndex = 46
        Me.LblF9.Text = "Flow rate"
        '
        'LblF8
        '
        Me.LblF8.AutoSize = True
        Me.LblF8.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblF8.ForeColor = System.Drawing.Color.LightGray
        Me.LblF8.Location = New System.Drawing.Point(141, 223)
        Me.LblF8.Name = "LblF8"
        Me.LblF8.Size = New System.Drawing.Size(69, 17)
        Me.LblF8.TabIndex = 45
        Me.LblF8.Text = "Flow rate"
        '
        'LblF7
        '
        Me.LblF7.AutoSize = True
        Me.LblF7.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblF7.ForeColor = System.Drawing.Color.LightGray
        Me.LblF7.Location = New System.Drawing.Point(141, 197)
        Me.LblF7.Name = "LblF7"
        Me.LblF7.Size = New System.Drawing.Size(69, 17)
        Me.LblF7.TabIndex = 44
        Me.LblF7.Text = "Flow rate"
        '
        'LblF5
        '
        Me.LblF5.AutoSize = True
        Me.LblF5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblF5.ForeColor = System.Drawing.Color.LightGray
        Me.LblF5.Location = New System.Drawing.Point(141, 145)
        Me.LblF5.Name = "LblF5"
        Me.LblF5.Size = New System.Drawing.Size(69, 17)
        Me.LblF5.TabIndex = 43
        Me.LblF5.Text = "Flow rate"
        '
        'LblF6
        '
        Me.LblF6.AutoSize = True
        Me.LblF6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblF6.ForeColor = System.Drawing.Color.LightGray
        Me.LblF6.Location = New System.Drawing.Point(141, 171)
        Me.LblF6.Name = "LblF6"
        Me.LblF6.Size = New System.Drawing.Size(69, 17)
        Me.LblF6.TabIndex = 42
        Me.LblF6.Text = "Flow rate"
        '
        'LblF4
        '
        Me.LblF4.AutoSize = True
        Me.LblF4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblF4.ForeColor = System.Drawing.Color.LightGray
        Me.LblF4.Location = New System.Drawing.Point(141, 119)
        Me.LblF4.Name = "LblF4"
        Me.LblF4.Size = New System.Drawing.Size(69, 17)
        Me.LblF4.TabIndex = 41
        Me.LblF4.Text = "Flow rate"
        '
        'LblF3
        '
        Me.LblF3.AutoSize = True
        Me.LblF3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblF3.ForeColor = System.Drawing.Color.LightGray
        Me.LblF3.Location = New System.Drawing.Point(141, 93)
        Me.LblF3.Name = "LblF3"
        Me.LblF3.Size = New System.Drawing.Size(69, 17)
        Me.LblF3.TabIndex = 40
        Me.LblF3.Text = "Flow rate"
        '
        'LblF2
        '
        Me.LblF2.AutoSize = True
        Me.LblF2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblF2.ForeColor = System.Drawing.Color.LightGray
        Me.LblF2.Location = New System.Drawing.Point(141, 67)
        Me.LblF2.Name = "LblF2"
        Me.LblF2.Size = New System.Drawing.Size(69, 17)
        Me.LblF2.TabIndex = 39
        Me.LblF2.Text = "Flow rate"
        '
        'LblF1
        '
        Me.LblF1.AutoSize = True
        Me.LblF1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblF1.ForeColor = System.Drawing.Color.LightGray
        Me.LblF1.Location = New System.Drawing.Point(141, 41)
        Me.LblF1.Name = "LblF1"
        Me.LblF1.Size = New System.Drawing.Size(69, 17)
        Me.LblF1.TabIndex = 38
        Me.LblF1.Text = "Flow rate"
        '
        'LblR12
        '
        Me.LblR12.AutoSize = True
        Me.LblR12.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblR12.ForeColor = System.Drawing.Color.LightGray
        Me.LblR12.Location = New System.Drawing.Point(89, 327)
        Me.LblR12.Name = "LblR12"
        Me.LblR12.Size = New System.Drawing.Size(43, 17)
        Me.LblR12.TabIndex = 37
        Me.LblR12.Text = "Ratio"
        '
        'LblR11
        '
        Me.LblR11.AutoSize = True
        Me.LblR11.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblR11.ForeColor = System.Drawing.Color.LightGray
        Me.LblR11.Location = New System.Drawing.Point(89, 301)
        Me.LblR11.Name = "LblR11"
        Me.LblR11.Size = New System.Drawing.Size(43, 17)
        Me.LblR11.TabIndex = 35
        Me.LblR11.Text = "Ratio"
        '
        'LblR10
        '
        Me.LblR10.AutoSize = True
        Me.LblR10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblR10.ForeColor = System.Drawing.Color.LightGray
        Me.LblR10.Location = New System.Drawing.Point(89, 275)
        Me.LblR10.Name = "LblR10"
        Me.LblR10.Size = New System.Drawing.Size(43, 17)
        Me.LblR10.TabIndex = 34
        Me.LblR10.Text = "Ratio"
        '
        'LblR8
        '
        Me.LblR8.AutoSize = True
        Me.LblR8.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblR8.ForeColor = System.Drawing.Color.LightGray
        Me.LblR8.Location = New System.Drawing.Point(89, 223)
        Me.LblR8.Name = "LblR8"
        Me.LblR8.Size = New System.Drawing.Size(43, 17)
        Me.LblR8.TabIndex = 33
        Me.LblR8.Text = "Ratio"
        '
        'LblR9
        '
        Me.LblR9.AutoSize = True
        Me.LblR9.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblR9.ForeColor = System.Drawing.Color.LightGray
        Me.LblR9.Location = New System.Drawing.Point(89, 249)
        Me.LblR9.Name = "LblR9"
        Me.LblR9.Size = New System.Drawing.Size(43, 17)
        Me.LblR9.TabIndex = 32
        Me.LblR9.Text = "Ratio"
        '
        'LblR7
        '
        Me.LblR7.AutoSize = True
        Me.LblR7.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblR7.ForeColor = System.Drawing.Color.LightGray
        Me.LblR7.Location = New System.Drawing.Point(89, 197)
        Me.LblR7.Name = "LblR7"
        Me.LblR7.Size = New System.Drawing.Size(43, 17)
        Me.LblR7.TabIndex = 31
        Me.LblR7.Text = "Ratio"
        '
        'LblR6
        '
        Me.LblR6.AutoSize = True
        Me.LblR6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblR6.ForeColor = System.Drawing.Color.LightGray
        Me.LblR6.Location = New System.Drawing.Point(89, 171)
        Me.LblR6.Name = "LblR6"
        Me.LblR6.Size = New System.Drawing.Size(43, 17)
        Me.LblR6.TabIndex = 30
        Me.LblR6.Text = "Ratio"
        '
        'LblR5
        '
        Me.LblR5.AutoSize = True
        Me.LblR5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblR5.ForeColor = System.Drawing.Color.LightGray
        Me.LblR5.Location = New System.Drawing.Point(89, 145)
        Me.LblR5.Name = "LblR5"
        Me.LblR5.Size = New System.Drawing.Size(43, 17)
        Me.LblR5.TabIndex = 29
        Me.LblR5.Text = "Ratio"
        '
        'LblR4
        '
        Me.LblR4.AutoSize = True
        Me.LblR4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblR4.ForeColor = System.Drawing.Color.LightGray
        Me.LblR4.Location = New System.Drawing.Point(89, 119)
        Me.LblR4.Name = "LblR4"
        Me.LblR4.Size = New System.Drawing.Size(43, 17)
        Me.LblR4.TabIndex = 28
        Me.LblR4.Text = "Ratio"
        '
        'LblR3
        '
        Me.LblR3.AutoSize = True
        Me.LblR3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblR3.ForeColor = System.Drawing.Color.LightGray
        Me.LblR3.Location = New System.Drawing.Point(89, 93)
        Me.LblR3.Name = "LblR3"
        Me.LblR3.Size = New System.Drawing.Size(43, 17)
        Me.LblR3.TabIndex = 27
        Me.LblR3.Text = "Ratio"
        '
        'LblR2
        '
        Me.LblR2.AutoSize = True
        Me.LblR2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblR2.ForeColor = System.Drawing.Color.LightGray
        Me.LblR2.Location = New System.Drawing.Point(89, 67)
        Me.LblR2.Name = "LblR2"
        Me.LblR2.Size = New System.Drawing.Size(43, 17)
        Me.LblR2.TabIndex = 26
        Me.LblR2.Text = "Ratio"
        '
        'LblR1
        '
        Me.LblR1.AutoSize = True
        Me.LblR1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblR1.ForeColor = System.Drawing.Color.LightGray
        Me.LblR1.Location = New System.Drawing.Point(89, 41)
        Me.LblR1.Name = "LblR1"
        Me.LblR1.Size = New System.Drawing.Size(43, 17)
        Me.LblR1.TabIndex = 25
        Me.LblR1.Text = "Ratio"
        '
        'Lbl12
        '
        Me.Lbl12.AutoSize = True
        Me.Lbl12.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl12.ForeColor = System.Drawing.Color.LightGray
        Me.Lbl12.Location = New System.Drawing.Point(14, 327)
        Me.Lbl12.Name = "Lbl12"
        Me.Lbl12.Size = New System.Drawing.Size(69, 17)
        Me.Lbl12.TabIndex = 24
        Me.Lbl12.Text = "Flow rate"
        '
        'Lbl11
        '
        Me.Lbl11.AutoSize = True
        Me.Lbl11.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl11.ForeColor = System.Drawing.Color.LightGray
        Me.Lbl11.Location = New System.Drawing.Point(14, 301)
        Me.Lbl11.Name = "Lbl11"
        Me.Lbl11.Size = New System.Drawing.Size(69, 17)
        Me.Lbl11.TabIndex = 23
        Me.Lbl11.Text = "Flow rate"
        '
        'Lbl10
        '
        Me.Lbl10.AutoSize = True
        Me.Lbl10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl10.ForeColor = System.Drawing.Color.LightGray
        Me.Lbl10.Location = New System.Drawing.Point(14, 275)
        Me.Lbl10.Name = "Lbl10"
        Me.Lbl10.Size = New System.Drawing.Size(69, 17)
        Me.Lbl10.TabIndex = 22
        Me.Lbl10.Text = "Flow rate"
        '
        'Lbl9
        '
        Me.Lbl9.AutoSize = True
        Me.Lbl9.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl9.ForeColor = System.Drawing.Color.LightGray
        Me.Lbl9.Location = New System.Drawing.Point(14, 249)
        Me.Lbl9.Name = "Lbl9"
        Me.Lbl9.Size = New System.Drawing.Size(69, 17)
        Me.Lbl9.TabIndex = 21
        Me.Lbl9.Text = "Flow rate"
        '
        'Lbl8
        '
        Me.Lbl8.AutoSize = True
        Me.Lbl8.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl8.ForeColor = System.Drawing.Color.LightGray
        Me.Lbl8.Location = New System.Drawing.Point(14, 223)
        Me.Lbl8.Name = "Lbl8"
        Me.Lbl8.Size = New System.Drawing.Size(69, 17)
        Me.Lbl8.TabIndex = 20
        Me.Lbl8.Text = "Flow rate"
        '
        'Lbl7
        '
        Me.Lbl7.AutoSize = True
        Me.Lbl7.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl7.ForeColor = System.Drawing.Color.LightGray
        Me.Lbl7.Location = New System.Drawing.Point(14, 197)
        Me.Lbl7.Name = "Lbl7"
        Me.Lbl7.Size = New System.Drawing.Size(69, 17)
        Me.Lbl7.TabIndex = 19
        Me.Lbl7.Text = "Flow rate"
        '
        'Lbl5
        '
        Me.Lbl5.AutoSize = True
        Me.Lbl5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl5.ForeColor = System.Drawing.Color.LightGray
        Me.Lbl5.Location = New System.Drawing.Point(14, 145)
        Me.Lbl5.Name = "Lbl5"
        Me.Lbl5.Size = New System.Drawing.Size(69, 17)
        Me.Lbl5.TabIndex = 18
        Me.Lbl5.Text = "Flow rate"
        '
        'Lbl6
        '
        Me.Lbl6.AutoSize = True
        Me.Lbl6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl6.ForeColor = System.Drawing.Color.LightGray
        Me.Lbl6.Location = New System.Drawing.Point(14, 171)
        Me.Lbl6.Name = "Lbl6"
        Me.Lbl6.Size = New System.Drawing.Size(69, 17)
        Me.Lbl6.TabIndex = 17
        Me.Lbl6.Text = "Flow rate"
        '
        'Lbl4
        '
        Me.Lbl4.AutoSize = True
        Me.Lbl4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl4.ForeColor = System.Drawing.Color.LightGray
        Me.Lbl4.Location = New System.Drawing.Point(14, 119)
        Me.Lbl4.Name = "Lbl4"
        Me.Lbl4.Size = New System.Drawing.Size(69, 17)
        Me.Lbl4.TabIndex = 16
        Me.Lbl4.Text = "Flow rate"
        '
        'Lbl3
        '
        Me.Lbl3.AutoSize = True
        Me.Lbl3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl3.ForeColor = System.Drawing.Color.LightGray
        Me.Lbl3.Location = New System.Drawing.Point(14, 93)
        Me.Lbl3.Name = "Lbl3"
        Me.Lbl3.Size = New System.Drawing.Size(69, 17)
        Me.Lbl3.TabIndex = 15
        Me.Lbl3.Text = "Flow rate"
        '
        'Lbl2
        '
        Me.Lbl2.AutoSize = True
        Me.Lbl2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl2.ForeColor = System.Drawing.Color.LightGray
        Me.Lbl2.Location = New System.Drawing.Point(14, 67)
        Me.Lbl2.Name = "Lbl2"
        Me.Lbl2.Size = New System.Drawing.Size(69, 17)
        Me.Lbl2.TabIndex = 14
        Me.Lbl2.Text = "Flow rate"
        '
        'Lbl1
        '
        Me.Lbl1.AutoSize = True
        Me.Lbl1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl1.ForeColor = System.Drawing.Color.LightGray
        Me.Lbl1.Location = New System.Drawing.Point(14, 41)
        Me.Lbl1.Name = "Lbl1"
        Me.Lbl1.Size = New System.Drawing.Size(69, 17)
        Me.Lbl1.TabIndex = 13
        Me.Lbl1.Text = "Flow rate"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(-1, 29)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(229, 3)
        Me.Label8.TabIndex = 4
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Yellow
        Me.Label7.Location = New System.Drawing.Point(16, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(196, 18)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Rectangular"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel3.Controls.Add(Me.Panel1)
        Me.Panel3.Location = New System.Drawing.Point(12, 26)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(218, 190)
        Me.Panel3.TabIndex = 4
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel4.Controls.Add(Me.Panel2)
        Me.Panel4.Location = New System.Drawing.Point(412, 26)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(238, 366)
        Me.Panel4.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(0, 418)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(662, 18)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Raltaro Duct Calculator"
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.Color.Black
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExit.Location = New System.Drawing.Point(3, 392)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(41, 23)
        Me.BtnExit.TabIndex = 7
        Me.BtnExit.TabStop = False
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(662, 436)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.BtnExit)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ductulator"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtPreDrop As System.Windows.Forms.TextBox
    Friend WithEvents TxtDuctLen As System.Windows.Forms.TextBox
    Friend WithEvents TxtFriction As System.Windows.Forms.TextBox
    Friend WithEvents TxtVelocity As System.Windows.Forms.TextBox
    Friend WithEvents TxtDia As System.Windows.Forms.TextBox
    Friend WithEvents TxtFlowRate As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Lbl2 As System.Windows.Forms.Label
    Friend WithEvents Lbl1 As System.Windows.Forms.Label
    Friend WithEvents Lbl11 As System.Windows.Forms.Label
    Friend WithEvents Lbl10 As System.Windows.Forms.Label
    Friend WithEvents Lbl9 As System.Windows.Forms.Label
    Friend WithEvents Lbl8 As System.Windows.Forms.Label
    Friend WithEvents Lbl7 As System.Windows.Forms.Label
    Friend WithEvents Lbl5 As System.Windows.Forms.Label
    Friend WithEvents Lbl6 As System.Windows.Forms.Label
    Friend WithEvents Lbl4 As System.Windows.Forms.Label
    Friend WithEvents Lbl3 As System.Windows.Forms.Label
    Friend WithEvents Lbl12 As System.Windows.Forms.Label
    Friend WithEvents LblR12 As System.Windows.Forms.Label
    Friend WithEvents LblR11 As System.Windows.Forms.Label
    Friend WithEvents LblR10 As System.Windows.Forms.Label
    Friend WithEvents LblR8 As System.Windows.Forms.Label
    Friend WithEvents LblR9 As System.Windows.Forms.Label
    Friend WithEvents LblR7 As System.Windows.Forms.Label
    Friend WithEvents LblR6 As System.Windows.Forms.Label
    Friend WithEvents LblR5 As System.Windows.Forms.Label
    Friend WithEvents LblR4 As System.Windows.Forms.Label
    Friend WithEvents LblR3 As System.Windows.Forms.Label
    Friend WithEvents LblR2 As System.Windows.Forms.Label
    Friend WithEvents LblR1 As System.Windows.Forms.Label
    Friend WithEvents LblF12 As System.Windows.Forms.Label
    Friend WithEvents LblF11 As System.Windows.Forms.Label
    Friend WithEvents LblF10 As System.Windows.Forms.Label
    Friend WithEvents LblF9 As System.Windows.Forms.Label
    Friend WithEvents LblF8 As System.Windows.Forms.Label
    Friend WithEvents LblF7 As System.Windows.Forms.Label
    Friend WithEvents LblF5 As System.Windows.Forms.Label
    Friend WithEvents LblF6 As System.Windows.Forms.Label
    Friend WithEvents LblF4 As System.Windows.Forms.Label
    Friend WithEvents LblF3 As System.Windows.Forms.Label
    Friend WithEvents LblF2 As System.Windows.Forms.Label
    Friend WithEvents LblF1 As System.Windows.Forms.Label
    Friend WithEvents BtnExit As System.Windows.Forms.Button

End Class
