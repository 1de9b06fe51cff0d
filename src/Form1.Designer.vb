<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape36 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape37 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape38 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape39 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape31 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape32 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape33 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape34 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape35 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape40 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape10 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape15 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape30 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape25 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape20 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape16 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape17 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape18 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape19 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape24 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape23 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape22 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape21 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape29 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape28 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape27 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape26 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape11 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape12 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape13 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape14 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape8 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape9 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape36, Me.RectangleShape37, Me.RectangleShape38, Me.RectangleShape39, Me.RectangleShape31, Me.RectangleShape32, Me.RectangleShape33, Me.RectangleShape34, Me.RectangleShape35, Me.RectangleShape40, Me.RectangleShape5, Me.RectangleShape10, Me.RectangleShape15, Me.RectangleShape30, Me.RectangleShape25, Me.RectangleShape20, Me.RectangleShape16, Me.RectangleShape17, Me.RectangleShape18, Me.RectangleShape19, Me.RectangleShape24, Me.RectangleShape23, Me.RectangleShape22, Me.RectangleShape21, Me.RectangleShape29, Me.RectangleShape28, Me.RectangleShape27, Me.RectangleShape26, Me.RectangleShape11, Me.RectangleShape12, Me.RectangleShape13, Me.RectangleShape14, Me.RectangleShape6, Me.RectangleShape7, Me.RectangleShape8, Me.RectangleShape9, Me.RectangleShape4, Me.RectangleShape3, Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(343, 276)
        Me.ShapeContainer1.TabIndex = 40
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape36
        '
        Me.RectangleShape36.BackColor = System.Drawing.Color.Black
        Me.RectangleShape36.Location = New System.Drawing.Point(41, 167)
        Me.RectangleShape36.Name = "RectangleShape36"
        Me.RectangleShape36.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape37
        '
        Me.RectangleShape37.BackColor = System.Drawing.Color.Black
        Me.RectangleShape37.Location = New System.Drawing.Point(63, 167)
        Me.RectangleShape37.Name = "RectangleShape37"
        Me.RectangleShape37.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape38
        '
        Me.RectangleShape38.BackColor = System.Drawing.Color.Black
        Me.RectangleShape38.Location = New System.Drawing.Point(85, 167)
        Me.RectangleShape38.Name = "RectangleShape38"
        Me.RectangleShape38.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape39
        '
        Me.RectangleShape39.BackColor = System.Drawing.Color.Black
        Me.RectangleShape39.Location = New System.Drawing.Point(107, 167)
        Me.RectangleShape39.Name = "RectangleShape39"
        Me.RectangleShape39.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape31
        '
        Me.RectangleShape31.BackColor = System.Drawing.Color.Black
        Me.RectangleShape31.Location = New System.Drawing.Point(41, 145)
        Me.RectangleShape31.Name = "RectangleShape31"
        Me.RectangleShape31.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape32
        '
        Me.RectangleShape32.BackColor = System.Drawing.Color.Black
        Me.RectangleShape32.Location = New System.Drawing.Point(63, 145)
        Me.RectangleShape32.Name = "RectangleShape32"
        Me.RectangleShape32.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape33
        '
        Me.RectangleShape33.BackColor = System.Drawing.Color.Black
        Me.RectangleShape33.Location = New System.Drawing.Point(85, 145)
        Me.RectangleShape33.Name = "RectangleShape33"
        Me.RectangleShape33.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape34
        '
        Me.RectangleShape34.BackColor = System.Drawing.Color.Black
        Me.RectangleShape34.Location = New System.Drawing.Point(107, 145)
        Me.RectangleShape34.Name = "RectangleShape34"
        Me.RectangleShape34.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape35
        '
        Me.RectangleShape35.BackColor = System.Drawing.Color.Black
        Me.RectangleShape35.Location = New System.Drawing.Point(129, 145)
        Me.RectangleShape35.Name = "RectangleShape35"
        Me.RectangleShape35.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape40
        '
        Me.RectangleShape40.BackColor = System.Drawing.Color.Black
        Me.RectangleShape40.Location = New System.Drawing.Point(129, 167)
        Me.RectangleShape40.Name = "RectangleShape40"
        Me.RectangleShape40.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape5
        '
        Me.RectangleShape5.BackColor = System.Drawing.Color.Black
        Me.RectangleShape5.Location = New System.Drawing.Point(129, 13)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape10
        '
        Me.RectangleShape10.BackColor = System.Drawing.Color.Black
        Me.RectangleShape10.Location = New System.Drawing.Point(129, 35)
        Me.RectangleShape10.Name = "RectangleShape10"
        Me.RectangleShape10.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape15
        '
        Me.RectangleShape15.BackColor = System.Drawing.Color.Black
        Me.RectangleShape15.Location = New System.Drawing.Point(129, 57)
        Me.RectangleShape15.Name = "RectangleShape15"
        Me.RectangleShape15.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape30
        '
        Me.RectangleShape30.BackColor = System.Drawing.Color.Black
        Me.RectangleShape30.Location = New System.Drawing.Point(129, 123)
        Me.RectangleShape30.Name = "RectangleShape30"
        Me.RectangleShape30.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape25
        '
        Me.RectangleShape25.BackColor = System.Drawing.Color.Black
        Me.RectangleShape25.Location = New System.Drawing.Point(129, 101)
        Me.RectangleShape25.Name = "RectangleShape25"
        Me.RectangleShape25.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape20
        '
        Me.RectangleShape20.BackColor = System.Drawing.Color.Black
        Me.RectangleShape20.Location = New System.Drawing.Point(129, 79)
        Me.RectangleShape20.Name = "RectangleShape20"
        Me.RectangleShape20.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape16
        '
        Me.RectangleShape16.BackColor = System.Drawing.Color.Black
        Me.RectangleShape16.Location = New System.Drawing.Point(41, 79)
        Me.RectangleShape16.Name = "RectangleShape16"
        Me.RectangleShape16.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape17
        '
        Me.RectangleShape17.BackColor = System.Drawing.Color.Black
        Me.RectangleShape17.Location = New System.Drawing.Point(63, 79)
        Me.RectangleShape17.Name = "RectangleShape17"
        Me.RectangleShape17.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape18
        '
        Me.RectangleShape18.BackColor = System.Drawing.Color.Black
        Me.RectangleShape18.Location = New System.Drawing.Point(85, 79)
        Me.RectangleShape18.Name = "RectangleShape18"
        Me.RectangleShape18.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape19
        '
        Me.RectangleShape19.BackColor = System.Drawing.Color.Black
        Me.RectangleShape19.Location = New System.Drawing.Point(107, 79)
        Me.RectangleShape19.Name = "RectangleShape19"
        Me.RectangleShape19.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape24
        '
        Me.RectangleShape24.BackColor = System.Drawing.Color.Black
        Me.RectangleShape24.Location = New System.Drawing.Point(107, 101)
        Me.RectangleShape24.Name = "RectangleShape24"
        Me.RectangleShape24.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape23
        '
        Me.RectangleShape23.BackColor = System.Drawing.Color.Black
        Me.RectangleShape23.Location = New System.Drawing.Point(85, 101)
        Me.RectangleShape23.Name = "RectangleShape23"
        Me.RectangleShape23.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape22
        '
        Me.RectangleShape22.BackColor = System.Drawing.Color.Black
        Me.RectangleShape22.Location = New System.Drawing.Point(63, 101)
        Me.RectangleShape22.Name = "RectangleShape22"
        Me.RectangleShape22.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape21
        '
        Me.RectangleShape21.BackColor = System.Drawing.Color.Black
        Me.RectangleShape21.Location = New System.Drawing.Point(41, 101)
        Me.RectangleShape21.Name = "RectangleShape21"
        Me.RectangleShape21.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape29
        '
        Me.RectangleShape29.BackColor = System.Drawing.Color.Black
        Me.RectangleShape29.Location = New System.Drawing.Point(107, 123)
        Me.RectangleShape29.Name = "RectangleShape29"
        Me.RectangleShape29.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape28
        '
        Me.RectangleShape28.BackColor = System.Drawing.Color.Black
        Me.RectangleShape28.Location = New System.Drawing.Point(85, 123)
        Me.RectangleShape28.Name = "RectangleShape28"
        Me.RectangleShape28.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape27
        '
        Me.RectangleShape27.BackColor = System.Drawing.Color.Black
        Me.RectangleShape27.Location = New System.Drawing.Point(63, 123)
        Me.RectangleShape27.Name = "RectangleShape27"
        Me.RectangleShape27.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape26
        '
        Me.RectangleShape26.BackColor = System.Drawing.Color.Black
        Me.RectangleShape26.Location = New System.Drawing.Point(41, 123)
        Me.RectangleShape26.Name = "RectangleShape26"
        Me.RectangleShape26.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape11
        '
        Me.RectangleShape11.BackColor = System.Drawing.Color.Black
        Me.RectangleShape11.Location = New System.Drawing.Point(41, 57)
        Me.RectangleShape11.Name = "RectangleShape11"
        Me.RectangleShape11.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape12
        '
        Me.RectangleShape12.BackColor = System.Drawing.Color.Black
        Me.RectangleShape12.Location = New System.Drawing.Point(63, 57)
        Me.RectangleShape12.Name = "RectangleShape12"
        Me.RectangleShape12.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape13
        '
        Me.RectangleShape13.BackColor = System.Drawing.Color.Black
        Me.RectangleShape13.Location = New System.Drawing.Point(85, 57)
        Me.RectangleShape13.Name = "RectangleShape13"
        Me.RectangleShape13.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape14
        '
        Me.RectangleShape14.BackColor = System.Drawing.Color.Black
        Me.RectangleShape14.Location = New System.Drawing.Point(107, 57)
        Me.RectangleShape14.Name = "RectangleShape14"
        Me.RectangleShape14.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape6
        '
        Me.RectangleShape6.BackColor = System.Drawing.Color.Black
        Me.RectangleShape6.Location = New System.Drawing.Point(41, 35)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape7
        '
        Me.RectangleShape7.BackColor = System.Drawing.Color.Black
        Me.RectangleShape7.Location = New System.Drawing.Point(63, 35)
        Me.RectangleShape7.Name = "RectangleShape7"
        Me.RectangleShape7.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape8
        '
        Me.RectangleShape8.BackColor = System.Drawing.Color.Black
        Me.RectangleShape8.Location = New System.Drawing.Point(85, 35)
        Me.RectangleShape8.Name = "RectangleShape8"
        Me.RectangleShape8.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape9
        '
        Me.RectangleShape9.BackColor = System.Drawing.Color.Black
        Me.RectangleShape9.Location = New System.Drawing.Point(107, 35)
        Me.RectangleShape9.Name = "RectangleShape9"
        Me.RectangleShape9.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape4
        '
        Me.RectangleShape4.BackColor = System.Drawing.Color.Black
        Me.RectangleShape4.Location = New System.Drawing.Point(107, 13)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape3
        '
        Me.RectangleShape3.BackColor = System.Drawing.Color.Black
        Me.RectangleShape3.Location = New System.Drawing.Point(85, 13)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Black
        Me.RectangleShape2.Location = New System.Drawing.Point(63, 13)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(20, 20)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.Color.Black
        Me.RectangleShape1.Location = New System.Drawing.Point(41, 13)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(20, 20)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Forte", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(168, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 17)
        Me.Label1.TabIndex = 42
        Me.Label1.Text = "0x00"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Forte", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(168, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 17)
        Me.Label2.TabIndex = 43
        Me.Label2.Text = "0x00"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Forte", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(168, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 17)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "0x00"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Forte", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(168, 81)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 17)
        Me.Label4.TabIndex = 45
        Me.Label4.Text = "0x00"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Forte", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(168, 103)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 17)
        Me.Label5.TabIndex = 46
        Me.Label5.Text = "0x00"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Forte", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(168, 126)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 17)
        Me.Label6.TabIndex = 47
        Me.Label6.Text = "0x00"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Forte", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(168, 148)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 17)
        Me.Label7.TabIndex = 48
        Me.Label7.Text = "0x00"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Forte", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(168, 171)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 17)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "0x00"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(2, 248)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(239, 20)
        Me.TextBox1.TabIndex = 50
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Forte", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(5, 228)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(42, 17)
        Me.Label9.TabIndex = 51
        Me.Label9.Text = "HEX"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(19, 203)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(65, 21)
        Me.Button1.TabIndex = 52
        Me.Button1.Text = "Reset"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(90, 203)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(65, 21)
        Me.Button2.TabIndex = 53
        Me.Button2.Text = "Set"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(161, 203)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(65, 21)
        Me.Button3.TabIndex = 54
        Me.Button3.Text = "Negativ"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(231, 57)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 100)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 55
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(343, 276)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Name = "Form1"
        Me.Text = "CYBEZA LCD Konverter"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Private WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Private WithEvents RectangleShape16 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape17 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape18 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape19 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape24 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape23 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape22 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape21 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape29 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape28 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape27 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape26 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape11 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape12 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape13 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape14 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape8 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape9 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape10 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape15 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape30 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape25 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape20 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape36 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape37 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape38 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape39 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape31 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape32 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape33 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape34 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape35 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents RectangleShape40 As Microsoft.VisualBasic.PowerPacks.RectangleShape

End Class
