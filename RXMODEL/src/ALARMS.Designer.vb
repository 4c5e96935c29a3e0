<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ALARMS
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.MdiParent = MainForm
        MainForm.Show()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents _Label1_0 As System.Windows.Forms.Label
    Public WithEvents _Label1_1 As System.Windows.Forms.Label
    Public WithEvents _Label1_2 As System.Windows.Forms.Label
    Public WithEvents _Label1_3 As System.Windows.Forms.Label
    Public WithEvents _Label1_4 As System.Windows.Forms.Label
    Public WithEvents _Label1_5 As System.Windows.Forms.Label
    Public WithEvents _Label1_6 As System.Windows.Forms.Label
    Public WithEvents _Label1_7 As System.Windows.Forms.Label
    Public WithEvents _Label1_8 As System.Windows.Forms.Label
    Public WithEvents _Label1_9 As System.Windows.Forms.Label
    Public WithEvents _Label1_10 As System.Windows.Forms.Label
    Public WithEvents _Label1_11 As System.Windows.Forms.Label
    Public WithEvents _Label1_12 As System.Windows.Forms.Label
    Public WithEvents _Label1_13 As System.Windows.Forms.Label
    Public WithEvents _Label1_14 As System.Windows.Forms.Label
    Public WithEvents _Label1_15 As System.Windows.Forms.Label
    Public WithEvents _Label1_16 As System.Windows.Forms.Label
    Public WithEvents _Label1_17 As System.Windows.Forms.Label
    Public WithEvents _Label1_18 As System.Windows.Forms.Label
    Public WithEvents _Label1_19 As System.Windows.Forms.Label
    Public WithEvents _Label1_20 As System.Windows.Forms.Label
    Public WithEvents _Label1_21 As System.Windows.Forms.Label
    Public WithEvents _Label1_22 As System.Windows.Forms.Label
    Public WithEvents _Label1_23 As System.Windows.Forms.Label
    Public WithEvents _Label1_24 As System.Windows.Forms.Label
    Public WithEvents _Label1_25 As System.Windows.Forms.Label
    Public WithEvents _Label1_26 As System.Windows.Forms.Label
    Public WithEvents _Label1_27 As System.Windows.Forms.Label
    Public WithEvents _Label1_28 As System.Windows.Forms.Label
    Public WithEvents _Label1_29 As System.Windows.Forms.Label
    Public WithEvents _Picture1_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Picture1_1 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_1 As System.Windows.Forms.PictureBox
    Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Picture1 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Public WithEvents Image1 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ALARMS))
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me._Label1_0 = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me._Label1_2 = New System.Windows.Forms.Label
        Me._Label1_3 = New System.Windows.Forms.Label
        Me._Label1_4 = New System.Windows.Forms.Label
        Me._Label1_5 = New System.Windows.Forms.Label
        Me._Label1_6 = New System.Windows.Forms.Label
        Me._Label1_7 = New System.Windows.Forms.Label
        Me._Label1_8 = New System.Windows.Forms.Label
        Me._Label1_9 = New System.Windows.Forms.Label
        Me._Label1_10 = New System.Windows.Forms.Label
        Me._Label1_11 = New System.Windows.Forms.Label
        Me._Label1_12 = New System.Windows.Forms.Label
        Me._Label1_13 = New System.Windows.Forms.Label
        Me._Label1_14 = New System.Windows.Forms.Label
        Me._Label1_15 = New System.Windows.Forms.Label
        Me._Label1_16 = New System.Windows.Forms.Label
        Me._Label1_17 = New System.Windows.Forms.Label
        Me._Label1_18 = New System.Windows.Forms.Label
        Me._Label1_19 = New System.Windows.Forms.Label
        Me._Label1_20 = New System.Windows.Forms.Label
        Me._Label1_21 = New System.Windows.Forms.Label
        Me._Label1_22 = New System.Windows.Forms.Label
        Me._Label1_23 = New System.Windows.Forms.Label
        Me._Label1_24 = New System.Windows.Forms.Label
        Me._Label1_25 = New System.Windows.Forms.Label
        Me._Label1_26 = New System.Windows.Forms.Label
        Me._Label1_27 = New System.Windows.Forms.Label
        Me._Label1_28 = New System.Windows.Forms.Label
        Me._Label1_29 = New System.Windows.Forms.Label
        Me._Picture1_0 = New System.Windows.Forms.PictureBox
        Me._Picture1_1 = New System.Windows.Forms.PictureBox
        Me._Image1_0 = New System.Windows.Forms.PictureBox
        Me._Image1_1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Picture1 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.Image1 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Text = "---"
        Me.ToolTip1.SetToolTip(Me.Label2, "Label2")
        Me.Label2.Location = New System.Drawing.Point(4, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(296, 15)
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Text = "---"
        Me.ToolTip1.SetToolTip(Me.Label3, "Label3")
        Me.Label3.Location = New System.Drawing.Point(4, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(296, 15)
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.Color.White
        Me._Label1_0.ForeColor = System.Drawing.Color.Black
        Me._Label1_0.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_0, "Label1(0)")
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(4, 46)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.Size = New System.Drawing.Size(296, 15)
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.Color.White
        Me._Label1_1.ForeColor = System.Drawing.Color.Black
        Me._Label1_1.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_1.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_1, "Label1(1)")
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(4, 64)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.Size = New System.Drawing.Size(296, 15)
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.Color.White
        Me._Label1_2.ForeColor = System.Drawing.Color.Black
        Me._Label1_2.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_2.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_2, "Label1(2)")
        Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(4, 82)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.Size = New System.Drawing.Size(296, 15)
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.Color.White
        Me._Label1_3.ForeColor = System.Drawing.Color.Black
        Me._Label1_3.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_3.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_3, "Label1(3)")
        Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
        Me._Label1_3.Location = New System.Drawing.Point(4, 100)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.Size = New System.Drawing.Size(296, 15)
        '
        '_Label1_4
        '
        Me._Label1_4.BackColor = System.Drawing.Color.White
        Me._Label1_4.ForeColor = System.Drawing.Color.Black
        Me._Label1_4.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_4.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_4, "Label1(4)")
        Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
        Me._Label1_4.Location = New System.Drawing.Point(4, 118)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.Size = New System.Drawing.Size(296, 15)
        '
        '_Label1_5
        '
        Me._Label1_5.BackColor = System.Drawing.Color.White
        Me._Label1_5.ForeColor = System.Drawing.Color.Black
        Me._Label1_5.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_5.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_5, "Label1(5)")
        Me.Label1.SetIndex(Me._Label1_5, CType(5, Short))
        Me._Label1_5.Location = New System.Drawing.Point(4, 136)
        Me._Label1_5.Name = "_Label1_5"
        Me._Label1_5.Size = New System.Drawing.Size(296, 15)
        '
        '_Label1_6
        '
        Me._Label1_6.BackColor = System.Drawing.Color.White
        Me._Label1_6.ForeColor = System.Drawing.Color.Black
        Me._Label1_6.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_6.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_6, "Label1(6)")
        Me.Label1.SetIndex(Me._Label1_6, CType(6, Short))
        Me._Label1_6.Location = New System.Drawing.Point(4, 154)
        Me._Label1_6.Name = "_Label1_6"
        Me._Label1_6.Size = New System.Drawing.Size(296, 15)
        '
        '_Label1_7
        '
        Me._Label1_7.BackColor = System.Drawing.Color.White
        Me._Label1_7.ForeColor = System.Drawing.Color.Black
        Me._Label1_7.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_7.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_7, "Label1(7)")
        Me.Label1.SetIndex(Me._Label1_7, CType(7, Short))
        Me._Label1_7.Location = New System.Drawing.Point(4, 172)
        Me._Label1_7.Name = "_Label1_7"
        Me._Label1_7.Size = New System.Drawing.Size(296, 15)
        '
        '_Label1_8
        '
        Me._Label1_8.BackColor = System.Drawing.Color.White
        Me._Label1_8.ForeColor = System.Drawing.Color.Black
        Me._Label1_8.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_8.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_8, "Label1(8)")
        Me.Label1.SetIndex(Me._Label1_8, CType(8, Short))
        Me._Label1_8.Location = New System.Drawing.Point(4, 190)
        Me._Label1_8.Name = "_Label1_8"
        Me._Label1_8.Size = New System.Drawing.Size(296, 15)
        '
        '_Label1_9
        '
        Me._Label1_9.BackColor = System.Drawing.Color.White
        Me._Label1_9.ForeColor = System.Drawing.Color.Black
        Me._Label1_9.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_9.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_9, "Label1(9)")
        Me.Label1.SetIndex(Me._Label1_9, CType(9, Short))
        Me._Label1_9.Location = New System.Drawing.Point(4, 208)
        Me._Label1_9.Name = "_Label1_9"
        Me._Label1_9.Size = New System.Drawing.Size(296, 15)
        '
        '_Label1_10
        '
        Me._Label1_10.BackColor = System.Drawing.Color.White
        Me._Label1_10.ForeColor = System.Drawing.Color.Black
        Me._Label1_10.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_10.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_10, "Label1(10)")
        Me.Label1.SetIndex(Me._Label1_10, CType(10, Short))
        Me._Label1_10.Location = New System.Drawing.Point(4, 226)
        Me._Label1_10.Name = "_Label1_10"
        Me._Label1_10.Size = New System.Drawing.Size(296, 15)
        '
        '_Label1_11
        '
        Me._Label1_11.BackColor = System.Drawing.Color.White
        Me._Label1_11.ForeColor = System.Drawing.Color.Black
        Me._Label1_11.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_11.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_11, "Label1(11)")
        Me.Label1.SetIndex(Me._Label1_11, CType(11, Short))
        Me._Label1_11.Location = New System.Drawing.Point(4, 244)
        Me._Label1_11.Name = "_Label1_11"
        Me._Label1_11.Size = New System.Drawing.Size(296, 15)
        '
        '_Label1_12
        '
        Me._Label1_12.BackColor = System.Drawing.Color.White
        Me._Label1_12.ForeColor = System.Drawing.Color.Black
        Me._Label1_12.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_12.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_12, "Label1(12)")
        Me.Label1.SetIndex(Me._Label1_12, CType(12, Short))
        Me._Label1_12.Location = New System.Drawing.Point(4, 262)
        Me._Label1_12.Name = "_Label1_12"
        Me._Label1_12.Size = New System.Drawing.Size(296, 15)
        '
        '_Label1_13
        '
        Me._Label1_13.BackColor = System.Drawing.Color.White
        Me._Label1_13.ForeColor = System.Drawing.Color.Black
        Me._Label1_13.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_13.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_13, "Label1(13)")
        Me.Label1.SetIndex(Me._Label1_13, CType(13, Short))
        Me._Label1_13.Location = New System.Drawing.Point(4, 280)
        Me._Label1_13.Name = "_Label1_13"
        Me._Label1_13.Size = New System.Drawing.Size(296, 15)
        '
        '_Label1_14
        '
        Me._Label1_14.BackColor = System.Drawing.Color.White
        Me._Label1_14.ForeColor = System.Drawing.Color.Black
        Me._Label1_14.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_14.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_14, "Label1(14)")
        Me.Label1.SetIndex(Me._Label1_14, CType(14, Short))
        Me._Label1_14.Location = New System.Drawing.Point(4, 298)
        Me._Label1_14.Name = "_Label1_14"
        Me._Label1_14.Size = New System.Drawing.Size(296, 15)
        '
        '_Label1_15
        '
        Me._Label1_15.BackColor = System.Drawing.Color.White
        Me._Label1_15.ForeColor = System.Drawing.Color.Black
        Me._Label1_15.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_15.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_15, "Label1(15)")
        Me.Label1.SetIndex(Me._Label1_15, CType(15, Short))
        Me._Label1_15.Location = New System.Drawing.Point(4, 316)
        Me._Label1_15.Name = "_Label1_15"
        Me._Label1_15.Size = New System.Drawing.Size(296, 15)
        '
        '_Label1_16
        '
        Me._Label1_16.BackColor = System.Drawing.Color.White
        Me._Label1_16.ForeColor = System.Drawing.Color.Black
        Me._Label1_16.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_16.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_16, "Label1(16)")
        Me.Label1.SetIndex(Me._Label1_16, CType(16, Short))
        Me._Label1_16.Location = New System.Drawing.Point(4, 334)
        Me._Label1_16.Name = "_Label1_16"
        Me._Label1_16.Size = New System.Drawing.Size(296, 15)
        '
        '_Label1_17
        '
        Me._Label1_17.BackColor = System.Drawing.Color.White
        Me._Label1_17.ForeColor = System.Drawing.Color.Black
        Me._Label1_17.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_17.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_17, "Label1(17)")
        Me.Label1.SetIndex(Me._Label1_17, CType(17, Short))
        Me._Label1_17.Location = New System.Drawing.Point(4, 352)
        Me._Label1_17.Name = "_Label1_17"
        Me._Label1_17.Size = New System.Drawing.Size(296, 15)
        '
        '_Label1_18
        '
        Me._Label1_18.BackColor = System.Drawing.Color.White
        Me._Label1_18.ForeColor = System.Drawing.Color.Black
        Me._Label1_18.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_18.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_18, "Label1(18)")
        Me.Label1.SetIndex(Me._Label1_18, CType(18, Short))
        Me._Label1_18.Location = New System.Drawing.Point(4, 370)
        Me._Label1_18.Name = "_Label1_18"
        Me._Label1_18.Size = New System.Drawing.Size(296, 15)
        '
        '_Label1_19
        '
        Me._Label1_19.BackColor = System.Drawing.Color.White
        Me._Label1_19.ForeColor = System.Drawing.Color.Black
        Me._Label1_19.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_19.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_19, "Label1(19)")
        Me.Label1.SetIndex(Me._Label1_19, CType(19, Short))
        Me._Label1_19.Location = New System.Drawing.Point(4, 388)
        Me._Label1_19.Name = "_Label1_19"
        Me._Label1_19.Size = New System.Drawing.Size(296, 15)
        '
        '_Label1_20
        '
        Me._Label1_20.BackColor = System.Drawing.Color.White
        Me._Label1_20.ForeColor = System.Drawing.Color.Black
        Me._Label1_20.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_20.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_20, "Label1(20)")
        Me.Label1.SetIndex(Me._Label1_20, CType(20, Short))
        Me._Label1_20.Location = New System.Drawing.Point(4, 406)
        Me._Label1_20.Name = "_Label1_20"
        Me._Label1_20.Size = New System.Drawing.Size(296, 15)
        '
        '_Label1_21
        '
        Me._Label1_21.BackColor = System.Drawing.Color.White
        Me._Label1_21.ForeColor = System.Drawing.Color.Black
        Me._Label1_21.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_21.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_21, "Label1(21)")
        Me.Label1.SetIndex(Me._Label1_21, CType(21, Short))
        Me._Label1_21.Location = New System.Drawing.Point(4, 424)
        Me._Label1_21.Name = "_Label1_21"
        Me._Label1_21.Size = New System.Drawing.Size(296, 15)
        '
        '_Label1_22
        '
        Me._Label1_22.BackColor = System.Drawing.Color.White
        Me._Label1_22.ForeColor = System.Drawing.Color.Black
        Me._Label1_22.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_22.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_22, "Label1(22)")
        Me.Label1.SetIndex(Me._Label1_22, CType(22, Short))
        Me._Label1_22.Location = New System.Drawing.Point(4, 442)
        Me._Label1_22.Name = "_Label1_22"
        Me._Label1_22.Size = New System.Drawing.Size(296, 15)
        '
        '_Label1_23
        '
        Me._Label1_23.BackColor = System.Drawing.Color.White
        Me._Label1_23.ForeColor = System.Drawing.Color.Black
        Me._Label1_23.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_23.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_23, "Label1(23)")
        Me.Label1.SetIndex(Me._Label1_23, CType(23, Short))
        Me._Label1_23.Location = New System.Drawing.Point(4, 460)
        Me._Label1_23.Name = "_Label1_23"
        Me._Label1_23.Size = New System.Drawing.Size(296, 15)
        '
        '_Label1_24
        '
        Me._Label1_24.BackColor = System.Drawing.Color.White
        Me._Label1_24.ForeColor = System.Drawing.Color.Black
        Me._Label1_24.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_24.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_24, "Label1(24)")
        Me.Label1.SetIndex(Me._Label1_24, CType(24, Short))
        Me._Label1_24.Location = New System.Drawing.Point(4, 478)
        Me._Label1_24.Name = "_Label1_24"
        Me._Label1_24.Size = New System.Drawing.Size(296, 15)
        '
        '_Label1_25
        '
        Me._Label1_25.BackColor = System.Drawing.Color.White
        Me._Label1_25.ForeColor = System.Drawing.Color.Black
        Me._Label1_25.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_25.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_25, "Label1(25)")
        Me.Label1.SetIndex(Me._Label1_25, CType(25, Short))
        Me._Label1_25.Location = New System.Drawing.Point(4, 496)
        Me._Label1_25.Name = "_Label1_25"
        Me._Label1_25.Size = New System.Drawing.Size(296, 15)
        '
        '_Label1_26
        '
        Me._Label1_26.BackColor = System.Drawing.Color.White
        Me._Label1_26.ForeColor = System.Drawing.Color.Black
        Me._Label1_26.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_26.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_26, "Label1(26)")
        Me.Label1.SetIndex(Me._Label1_26, CType(26, Short))
        Me._Label1_26.Location = New System.Drawing.Point(4, 514)
        Me._Label1_26.Name = "_Label1_26"
        Me._Label1_26.Size = New System.Drawing.Size(296, 15)
        '
        '_Label1_27
        '
        Me._Label1_27.BackColor = System.Drawing.Color.White
        Me._Label1_27.ForeColor = System.Drawing.Color.Black
        Me._Label1_27.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_27.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_27, "Label1(27)")
        Me.Label1.SetIndex(Me._Label1_27, CType(27, Short))
        Me._Label1_27.Location = New System.Drawing.Point(4, 532)
        Me._Label1_27.Name = "_Label1_27"
        Me._Label1_27.Size = New System.Drawing.Size(296, 15)
        '
        '_Label1_28
        '
        Me._Label1_28.BackColor = System.Drawing.Color.White
        Me._Label1_28.ForeColor = System.Drawing.Color.Black
        Me._Label1_28.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_28.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_28, "Label1(28)")
        Me.Label1.SetIndex(Me._Label1_28, CType(28, Short))
        Me._Label1_28.Location = New System.Drawing.Point(4, 550)
        Me._Label1_28.Name = "_Label1_28"
        Me._Label1_28.Size = New System.Drawing.Size(296, 15)
        '
        '_Label1_29
        '
        Me._Label1_29.BackColor = System.Drawing.Color.White
        Me._Label1_29.ForeColor = System.Drawing.Color.Black
        Me._Label1_29.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_29.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_29, "Label1(29)")
        Me.Label1.SetIndex(Me._Label1_29, CType(29, Short))
        Me._Label1_29.Location = New System.Drawing.Point(4, 568)
        Me._Label1_29.Name = "_Label1_29"
        Me._Label1_29.Size = New System.Drawing.Size(296, 15)
        '
        '_Picture1_0
        '
        Me._Picture1_0.Image = CType(resources.GetObject("_Picture1_0.Image"), System.Drawing.Image)
        Me._Picture1_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture1.SetIndex(Me._Picture1_0, CType(0, Short))
        Me._Picture1_0.Location = New System.Drawing.Point(4, 589)
        Me._Picture1_0.Name = "_Picture1_0"
        Me._Picture1_0.Size = New System.Drawing.Size(24, 24)
        '
        '_Picture1_1
        '
        Me._Picture1_1.Image = CType(resources.GetObject("_Picture1_1.Image"), System.Drawing.Image)
        Me._Picture1_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture1.SetIndex(Me._Picture1_1, CType(1, Short))
        Me._Picture1_1.Location = New System.Drawing.Point(31, 589)
        Me._Picture1_1.Name = "_Picture1_1"
        Me._Picture1_1.Size = New System.Drawing.Size(24, 24)
        '
        '_Image1_0
        '
        Me._Image1_0.Image = CType(resources.GetObject("_Image1_0.Image"), System.Drawing.Image)
        Me._Image1_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image1.SetIndex(Me._Image1_0, CType(0, Short))
        Me._Image1_0.Location = New System.Drawing.Point(4, 619)
        Me._Image1_0.Name = "_Image1_0"
        Me._Image1_0.Size = New System.Drawing.Size(24, 24)
        '
        '_Image1_1
        '
        Me._Image1_1.Image = CType(resources.GetObject("_Image1_1.Image"), System.Drawing.Image)
        Me._Image1_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image1.SetIndex(Me._Image1_1, CType(1, Short))
        Me._Image1_1.Location = New System.Drawing.Point(31, 619)
        Me._Image1_1.Name = "_Image1_1"
        Me._Image1_1.Size = New System.Drawing.Size(24, 24)
        '
        'ALARMS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(312, 206)
        Me.Controls.Add(Me._Image1_1)
        Me.Controls.Add(Me._Image1_0)
        Me.Controls.Add(Me._Picture1_1)
        Me.Controls.Add(Me._Picture1_0)
        Me.Controls.Add(Me._Label1_29)
        Me.Controls.Add(Me._Label1_28)
        Me.Controls.Add(Me._Label1_27)
        Me.Controls.Add(Me._Label1_26)
        Me.Controls.Add(Me._Label1_25)
        Me.Controls.Add(Me._Label1_24)
        Me.Controls.Add(Me._Label1_23)
        Me.Controls.Add(Me._Label1_22)
        Me.Controls.Add(Me._Label1_21)
        Me.Controls.Add(Me._Label1_20)
        Me.Controls.Add(Me._Label1_19)
        Me.Controls.Add(Me._Label1_18)
        Me.Controls.Add(Me._Label1_17)
        Me.Controls.Add(Me._Label1_16)
        Me.Controls.Add(Me._Label1_15)
        Me.Controls.Add(Me._Label1_14)
        Me.Controls.Add(Me._Label1_13)
        Me.Controls.Add(Me._Label1_12)
        Me.Controls.Add(Me._Label1_11)
        Me.Controls.Add(Me._Label1_10)
        Me.Controls.Add(Me._Label1_9)
        Me.Controls.Add(Me._Label1_8)
        Me.Controls.Add(Me._Label1_7)
        Me.Controls.Add(Me._Label1_6)
        Me.Controls.Add(Me._Label1_5)
        Me.Controls.Add(Me._Label1_4)
        Me.Controls.Add(Me._Label1_3)
        Me.Controls.Add(Me._Label1_2)
        Me.Controls.Add(Me._Label1_1)
        Me.Controls.Add(Me._Label1_0)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "ALARMS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Alarms"
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
#End Region
End Class
