<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class REACT_ROD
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
    Public WithEvents _Label2_0 As System.Windows.Forms.Label
    Public WithEvents _Label2_1 As System.Windows.Forms.Label
    Public WithEvents _Label2_2 As System.Windows.Forms.Label
    Public WithEvents _Label2_3 As System.Windows.Forms.Label
    Public WithEvents _Label2_4 As System.Windows.Forms.Label
    Public WithEvents _Label2_5 As System.Windows.Forms.Label
    Public WithEvents _Label2_6 As System.Windows.Forms.Label
    Public WithEvents _Label2_7 As System.Windows.Forms.Label
    Public WithEvents _Label2_8 As System.Windows.Forms.Label
    Public WithEvents _Label2_9 As System.Windows.Forms.Label
    Public WithEvents _Label2_10 As System.Windows.Forms.Label
    Public WithEvents _Label2_11 As System.Windows.Forms.Label
    Public WithEvents _Label2_12 As System.Windows.Forms.Label
    Public WithEvents _Label2_13 As System.Windows.Forms.Label
    Public WithEvents _Label2_14 As System.Windows.Forms.Label
    Public WithEvents _Label2_15 As System.Windows.Forms.Label
    Public WithEvents _Label2_16 As System.Windows.Forms.Label
    Public WithEvents _Label2_17 As System.Windows.Forms.Label
    Public WithEvents _Label2_18 As System.Windows.Forms.Label
    Public WithEvents _Label2_19 As System.Windows.Forms.Label
    Public WithEvents _Label2_20 As System.Windows.Forms.Label
    Public WithEvents _Label2_21 As System.Windows.Forms.Label
    Public WithEvents _Label2_22 As System.Windows.Forms.Label
    Public WithEvents _Label2_23 As System.Windows.Forms.Label
    Public WithEvents _Label2_24 As System.Windows.Forms.Label
    Public WithEvents _Label3_0 As System.Windows.Forms.Label
    Public WithEvents _Label3_1 As System.Windows.Forms.Label
    Public WithEvents _Label3_2 As System.Windows.Forms.Label
    Public WithEvents _Label3_3 As System.Windows.Forms.Label
    Public WithEvents _Label3_4 As System.Windows.Forms.Label
    Public WithEvents _Label3_5 As System.Windows.Forms.Label
    Public WithEvents _Label3_6 As System.Windows.Forms.Label
    Public WithEvents _Label3_7 As System.Windows.Forms.Label
    Public WithEvents _Label3_8 As System.Windows.Forms.Label
    Public WithEvents _Label3_9 As System.Windows.Forms.Label
    Public WithEvents _Label3_10 As System.Windows.Forms.Label
    Public WithEvents _Label3_11 As System.Windows.Forms.Label
    Public WithEvents _Label3_12 As System.Windows.Forms.Label
    Public WithEvents _Label3_13 As System.Windows.Forms.Label
    Public WithEvents _Label3_14 As System.Windows.Forms.Label
    Public WithEvents _Label3_15 As System.Windows.Forms.Label
    Public WithEvents _Label3_16 As System.Windows.Forms.Label
    Public WithEvents _Label3_17 As System.Windows.Forms.Label
    Public WithEvents _Label3_18 As System.Windows.Forms.Label
    Public WithEvents _Label3_19 As System.Windows.Forms.Label
    Public WithEvents _Label3_20 As System.Windows.Forms.Label
    Public WithEvents _Label3_21 As System.Windows.Forms.Label
    Public WithEvents _Label3_22 As System.Windows.Forms.Label
    Public WithEvents _Label3_23 As System.Windows.Forms.Label
    Public WithEvents _Label3_24 As System.Windows.Forms.Label
    Public WithEvents _Image2_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image2_1 As System.Windows.Forms.PictureBox
    Public WithEvents _Image2_2 As System.Windows.Forms.PictureBox
    Public WithEvents _Image2_3 As System.Windows.Forms.PictureBox
    Public WithEvents _Image2_4 As System.Windows.Forms.PictureBox
    Public WithEvents _Image2_5 As System.Windows.Forms.PictureBox
    Public WithEvents _Image2_6 As System.Windows.Forms.PictureBox
    Public WithEvents _Image2_7 As System.Windows.Forms.PictureBox
    Public WithEvents _Image2_8 As System.Windows.Forms.PictureBox
    Public WithEvents _Image2_9 As System.Windows.Forms.PictureBox
    Public WithEvents _Image2_10 As System.Windows.Forms.PictureBox
    Public WithEvents _Image2_11 As System.Windows.Forms.PictureBox
    Public WithEvents _Image2_12 As System.Windows.Forms.PictureBox
    Public WithEvents _Image2_13 As System.Windows.Forms.PictureBox
    Public WithEvents _Image2_14 As System.Windows.Forms.PictureBox
    Public WithEvents _Image2_15 As System.Windows.Forms.PictureBox
    Public WithEvents _Image2_16 As System.Windows.Forms.PictureBox
    Public WithEvents _Image2_17 As System.Windows.Forms.PictureBox
    Public WithEvents _Image2_18 As System.Windows.Forms.PictureBox
    Public WithEvents _Image2_19 As System.Windows.Forms.PictureBox
    Public WithEvents _Image2_20 As System.Windows.Forms.PictureBox
    Public WithEvents _Image2_21 As System.Windows.Forms.PictureBox
    Public WithEvents _Image2_22 As System.Windows.Forms.PictureBox
    Public WithEvents _Image2_23 As System.Windows.Forms.PictureBox
    Public WithEvents _Image2_24 As System.Windows.Forms.PictureBox
    Public WithEvents _Label7_0 As System.Windows.Forms.Label
    Public WithEvents _Label7_1 As System.Windows.Forms.Label
    Public WithEvents _Label7_2 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents _Image4_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image4_1 As System.Windows.Forms.PictureBox
    Public WithEvents _Image4_2 As System.Windows.Forms.PictureBox
    Public WithEvents _Image4_3 As System.Windows.Forms.PictureBox
    Public WithEvents _Image4_4 As System.Windows.Forms.PictureBox
    Public WithEvents _Image6_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image6_1 As System.Windows.Forms.PictureBox
    Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Image2 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Public WithEvents Label7 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Image4 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Public WithEvents Image6 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(REACT_ROD))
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
        Me._Label2_0 = New System.Windows.Forms.Label
        Me._Label2_1 = New System.Windows.Forms.Label
        Me._Label2_2 = New System.Windows.Forms.Label
        Me._Label2_3 = New System.Windows.Forms.Label
        Me._Label2_4 = New System.Windows.Forms.Label
        Me._Label2_5 = New System.Windows.Forms.Label
        Me._Label2_6 = New System.Windows.Forms.Label
        Me._Label2_7 = New System.Windows.Forms.Label
        Me._Label2_8 = New System.Windows.Forms.Label
        Me._Label2_9 = New System.Windows.Forms.Label
        Me._Label2_10 = New System.Windows.Forms.Label
        Me._Label2_11 = New System.Windows.Forms.Label
        Me._Label2_12 = New System.Windows.Forms.Label
        Me._Label2_13 = New System.Windows.Forms.Label
        Me._Label2_14 = New System.Windows.Forms.Label
        Me._Label2_15 = New System.Windows.Forms.Label
        Me._Label2_16 = New System.Windows.Forms.Label
        Me._Label2_17 = New System.Windows.Forms.Label
        Me._Label2_18 = New System.Windows.Forms.Label
        Me._Label2_19 = New System.Windows.Forms.Label
        Me._Label2_20 = New System.Windows.Forms.Label
        Me._Label2_21 = New System.Windows.Forms.Label
        Me._Label2_22 = New System.Windows.Forms.Label
        Me._Label2_23 = New System.Windows.Forms.Label
        Me._Label2_24 = New System.Windows.Forms.Label
        Me._Label3_0 = New System.Windows.Forms.Label
        Me._Label3_1 = New System.Windows.Forms.Label
        Me._Label3_2 = New System.Windows.Forms.Label
        Me._Label3_3 = New System.Windows.Forms.Label
        Me._Label3_4 = New System.Windows.Forms.Label
        Me._Label3_5 = New System.Windows.Forms.Label
        Me._Label3_6 = New System.Windows.Forms.Label
        Me._Label3_7 = New System.Windows.Forms.Label
        Me._Label3_8 = New System.Windows.Forms.Label
        Me._Label3_9 = New System.Windows.Forms.Label
        Me._Label3_10 = New System.Windows.Forms.Label
        Me._Label3_11 = New System.Windows.Forms.Label
        Me._Label3_12 = New System.Windows.Forms.Label
        Me._Label3_13 = New System.Windows.Forms.Label
        Me._Label3_14 = New System.Windows.Forms.Label
        Me._Label3_15 = New System.Windows.Forms.Label
        Me._Label3_16 = New System.Windows.Forms.Label
        Me._Label3_17 = New System.Windows.Forms.Label
        Me._Label3_18 = New System.Windows.Forms.Label
        Me._Label3_19 = New System.Windows.Forms.Label
        Me._Label3_20 = New System.Windows.Forms.Label
        Me._Label3_21 = New System.Windows.Forms.Label
        Me._Label3_22 = New System.Windows.Forms.Label
        Me._Label3_23 = New System.Windows.Forms.Label
        Me._Label3_24 = New System.Windows.Forms.Label
        Me._Image2_0 = New System.Windows.Forms.PictureBox
        Me._Image2_1 = New System.Windows.Forms.PictureBox
        Me._Image2_2 = New System.Windows.Forms.PictureBox
        Me._Image2_3 = New System.Windows.Forms.PictureBox
        Me._Image2_4 = New System.Windows.Forms.PictureBox
        Me._Image2_5 = New System.Windows.Forms.PictureBox
        Me._Image2_6 = New System.Windows.Forms.PictureBox
        Me._Image2_7 = New System.Windows.Forms.PictureBox
        Me._Image2_8 = New System.Windows.Forms.PictureBox
        Me._Image2_9 = New System.Windows.Forms.PictureBox
        Me._Image2_10 = New System.Windows.Forms.PictureBox
        Me._Image2_11 = New System.Windows.Forms.PictureBox
        Me._Image2_12 = New System.Windows.Forms.PictureBox
        Me._Image2_13 = New System.Windows.Forms.PictureBox
        Me._Image2_14 = New System.Windows.Forms.PictureBox
        Me._Image2_15 = New System.Windows.Forms.PictureBox
        Me._Image2_16 = New System.Windows.Forms.PictureBox
        Me._Image2_17 = New System.Windows.Forms.PictureBox
        Me._Image2_18 = New System.Windows.Forms.PictureBox
        Me._Image2_19 = New System.Windows.Forms.PictureBox
        Me._Image2_20 = New System.Windows.Forms.PictureBox
        Me._Image2_21 = New System.Windows.Forms.PictureBox
        Me._Image2_22 = New System.Windows.Forms.PictureBox
        Me._Image2_23 = New System.Windows.Forms.PictureBox
        Me._Image2_24 = New System.Windows.Forms.PictureBox
        Me._Label7_0 = New System.Windows.Forms.Label
        Me._Label7_1 = New System.Windows.Forms.Label
        Me._Label7_2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me._Image4_0 = New System.Windows.Forms.PictureBox
        Me._Image4_1 = New System.Windows.Forms.PictureBox
        Me._Image4_2 = New System.Windows.Forms.PictureBox
        Me._Image4_3 = New System.Windows.Forms.PictureBox
        Me._Image4_4 = New System.Windows.Forms.PictureBox
        Me._Image6_0 = New System.Windows.Forms.PictureBox
        Me._Image6_1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Image2 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.Label7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Image4 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.Image6 = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.Color.White
        Me._Label1_0.ForeColor = System.Drawing.Color.Black
        Me._Label1_0.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_0, "Label1(0)")
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(4, 4)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.Color.White
        Me._Label1_1.ForeColor = System.Drawing.Color.Black
        Me._Label1_1.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_1.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_1, "Label1(1)")
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(93, 4)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.Color.White
        Me._Label1_2.ForeColor = System.Drawing.Color.Black
        Me._Label1_2.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_2.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_2, "Label1(2)")
        Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(182, 4)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.Color.White
        Me._Label1_3.ForeColor = System.Drawing.Color.Black
        Me._Label1_3.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_3.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_3, "Label1(3)")
        Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
        Me._Label1_3.Location = New System.Drawing.Point(271, 4)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_4
        '
        Me._Label1_4.BackColor = System.Drawing.Color.White
        Me._Label1_4.ForeColor = System.Drawing.Color.Black
        Me._Label1_4.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_4.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_4, "Label1(4)")
        Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
        Me._Label1_4.Location = New System.Drawing.Point(4, 22)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_5
        '
        Me._Label1_5.BackColor = System.Drawing.Color.White
        Me._Label1_5.ForeColor = System.Drawing.Color.Black
        Me._Label1_5.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_5.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_5, "Label1(5)")
        Me.Label1.SetIndex(Me._Label1_5, CType(5, Short))
        Me._Label1_5.Location = New System.Drawing.Point(93, 22)
        Me._Label1_5.Name = "_Label1_5"
        Me._Label1_5.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_6
        '
        Me._Label1_6.BackColor = System.Drawing.Color.White
        Me._Label1_6.ForeColor = System.Drawing.Color.Black
        Me._Label1_6.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_6.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_6, "Label1(6)")
        Me.Label1.SetIndex(Me._Label1_6, CType(6, Short))
        Me._Label1_6.Location = New System.Drawing.Point(182, 22)
        Me._Label1_6.Name = "_Label1_6"
        Me._Label1_6.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_7
        '
        Me._Label1_7.BackColor = System.Drawing.Color.White
        Me._Label1_7.ForeColor = System.Drawing.Color.Black
        Me._Label1_7.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_7.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_7, "Label1(7)")
        Me.Label1.SetIndex(Me._Label1_7, CType(7, Short))
        Me._Label1_7.Location = New System.Drawing.Point(271, 22)
        Me._Label1_7.Name = "_Label1_7"
        Me._Label1_7.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_8
        '
        Me._Label1_8.BackColor = System.Drawing.Color.White
        Me._Label1_8.ForeColor = System.Drawing.Color.Black
        Me._Label1_8.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_8.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_8, "Label1(8)")
        Me.Label1.SetIndex(Me._Label1_8, CType(8, Short))
        Me._Label1_8.Location = New System.Drawing.Point(4, 40)
        Me._Label1_8.Name = "_Label1_8"
        Me._Label1_8.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_9
        '
        Me._Label1_9.BackColor = System.Drawing.Color.White
        Me._Label1_9.ForeColor = System.Drawing.Color.Black
        Me._Label1_9.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_9.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_9, "Label1(9)")
        Me.Label1.SetIndex(Me._Label1_9, CType(9, Short))
        Me._Label1_9.Location = New System.Drawing.Point(93, 40)
        Me._Label1_9.Name = "_Label1_9"
        Me._Label1_9.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_10
        '
        Me._Label1_10.BackColor = System.Drawing.Color.White
        Me._Label1_10.ForeColor = System.Drawing.Color.Black
        Me._Label1_10.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_10.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_10, "Label1(10)")
        Me.Label1.SetIndex(Me._Label1_10, CType(10, Short))
        Me._Label1_10.Location = New System.Drawing.Point(182, 40)
        Me._Label1_10.Name = "_Label1_10"
        Me._Label1_10.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_11
        '
        Me._Label1_11.BackColor = System.Drawing.Color.White
        Me._Label1_11.ForeColor = System.Drawing.Color.Black
        Me._Label1_11.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_11.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_11, "Label1(11)")
        Me.Label1.SetIndex(Me._Label1_11, CType(11, Short))
        Me._Label1_11.Location = New System.Drawing.Point(271, 40)
        Me._Label1_11.Name = "_Label1_11"
        Me._Label1_11.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_12
        '
        Me._Label1_12.BackColor = System.Drawing.Color.White
        Me._Label1_12.ForeColor = System.Drawing.Color.Black
        Me._Label1_12.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_12.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_12, "Label1(12)")
        Me.Label1.SetIndex(Me._Label1_12, CType(12, Short))
        Me._Label1_12.Location = New System.Drawing.Point(4, 58)
        Me._Label1_12.Name = "_Label1_12"
        Me._Label1_12.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_13
        '
        Me._Label1_13.BackColor = System.Drawing.Color.White
        Me._Label1_13.ForeColor = System.Drawing.Color.Black
        Me._Label1_13.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_13.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_13, "Label1(13)")
        Me.Label1.SetIndex(Me._Label1_13, CType(13, Short))
        Me._Label1_13.Location = New System.Drawing.Point(93, 58)
        Me._Label1_13.Name = "_Label1_13"
        Me._Label1_13.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_14
        '
        Me._Label1_14.BackColor = System.Drawing.Color.White
        Me._Label1_14.ForeColor = System.Drawing.Color.Black
        Me._Label1_14.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_14.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_14, "Label1(14)")
        Me.Label1.SetIndex(Me._Label1_14, CType(14, Short))
        Me._Label1_14.Location = New System.Drawing.Point(182, 58)
        Me._Label1_14.Name = "_Label1_14"
        Me._Label1_14.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_15
        '
        Me._Label1_15.BackColor = System.Drawing.Color.White
        Me._Label1_15.ForeColor = System.Drawing.Color.Black
        Me._Label1_15.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_15.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_15, "Label1(15)")
        Me.Label1.SetIndex(Me._Label1_15, CType(15, Short))
        Me._Label1_15.Location = New System.Drawing.Point(271, 58)
        Me._Label1_15.Name = "_Label1_15"
        Me._Label1_15.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_16
        '
        Me._Label1_16.BackColor = System.Drawing.Color.White
        Me._Label1_16.ForeColor = System.Drawing.Color.Black
        Me._Label1_16.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_16.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_16, "Label1(16)")
        Me.Label1.SetIndex(Me._Label1_16, CType(16, Short))
        Me._Label1_16.Location = New System.Drawing.Point(4, 76)
        Me._Label1_16.Name = "_Label1_16"
        Me._Label1_16.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_17
        '
        Me._Label1_17.BackColor = System.Drawing.Color.White
        Me._Label1_17.ForeColor = System.Drawing.Color.Black
        Me._Label1_17.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_17.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_17, "Label1(17)")
        Me.Label1.SetIndex(Me._Label1_17, CType(17, Short))
        Me._Label1_17.Location = New System.Drawing.Point(93, 76)
        Me._Label1_17.Name = "_Label1_17"
        Me._Label1_17.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_18
        '
        Me._Label1_18.BackColor = System.Drawing.Color.White
        Me._Label1_18.ForeColor = System.Drawing.Color.Black
        Me._Label1_18.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_18.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_18, "Label1(18)")
        Me.Label1.SetIndex(Me._Label1_18, CType(18, Short))
        Me._Label1_18.Location = New System.Drawing.Point(182, 76)
        Me._Label1_18.Name = "_Label1_18"
        Me._Label1_18.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_19
        '
        Me._Label1_19.BackColor = System.Drawing.Color.White
        Me._Label1_19.ForeColor = System.Drawing.Color.Black
        Me._Label1_19.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_19.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_19, "Label1(19)")
        Me.Label1.SetIndex(Me._Label1_19, CType(19, Short))
        Me._Label1_19.Location = New System.Drawing.Point(271, 76)
        Me._Label1_19.Name = "_Label1_19"
        Me._Label1_19.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_20
        '
        Me._Label1_20.BackColor = System.Drawing.Color.White
        Me._Label1_20.ForeColor = System.Drawing.Color.Black
        Me._Label1_20.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_20.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_20, "Label1(20)")
        Me.Label1.SetIndex(Me._Label1_20, CType(20, Short))
        Me._Label1_20.Location = New System.Drawing.Point(4, 94)
        Me._Label1_20.Name = "_Label1_20"
        Me._Label1_20.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_21
        '
        Me._Label1_21.BackColor = System.Drawing.Color.White
        Me._Label1_21.ForeColor = System.Drawing.Color.Black
        Me._Label1_21.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_21.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_21, "Label1(21)")
        Me.Label1.SetIndex(Me._Label1_21, CType(21, Short))
        Me._Label1_21.Location = New System.Drawing.Point(93, 94)
        Me._Label1_21.Name = "_Label1_21"
        Me._Label1_21.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_22
        '
        Me._Label1_22.BackColor = System.Drawing.Color.White
        Me._Label1_22.ForeColor = System.Drawing.Color.Black
        Me._Label1_22.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_22.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_22, "Label1(22)")
        Me.Label1.SetIndex(Me._Label1_22, CType(22, Short))
        Me._Label1_22.Location = New System.Drawing.Point(182, 94)
        Me._Label1_22.Name = "_Label1_22"
        Me._Label1_22.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_23
        '
        Me._Label1_23.BackColor = System.Drawing.Color.White
        Me._Label1_23.ForeColor = System.Drawing.Color.Black
        Me._Label1_23.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_23.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_23, "Label1(23)")
        Me.Label1.SetIndex(Me._Label1_23, CType(23, Short))
        Me._Label1_23.Location = New System.Drawing.Point(271, 94)
        Me._Label1_23.Name = "_Label1_23"
        Me._Label1_23.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_24
        '
        Me._Label1_24.BackColor = System.Drawing.Color.White
        Me._Label1_24.ForeColor = System.Drawing.Color.Black
        Me._Label1_24.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_24.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label1_24, "Label1(24)")
        Me.Label1.SetIndex(Me._Label1_24, CType(24, Short))
        Me._Label1_24.Location = New System.Drawing.Point(4, 112)
        Me._Label1_24.Name = "_Label1_24"
        Me._Label1_24.Size = New System.Drawing.Size(86, 15)
        '
        '_Label2_0
        '
        Me._Label2_0.BackColor = System.Drawing.Color.White
        Me._Label2_0.ForeColor = System.Drawing.Color.Black
        Me._Label2_0.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_0.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label2_0, "Label2(0)")
        Me.Label2.SetIndex(Me._Label2_0, CType(0, Short))
        Me._Label2_0.Location = New System.Drawing.Point(4, 133)
        Me._Label2_0.Name = "_Label2_0"
        Me._Label2_0.Size = New System.Drawing.Size(86, 15)
        '
        '_Label2_1
        '
        Me._Label2_1.BackColor = System.Drawing.Color.White
        Me._Label2_1.ForeColor = System.Drawing.Color.Black
        Me._Label2_1.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_1.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label2_1, "Label2(1)")
        Me.Label2.SetIndex(Me._Label2_1, CType(1, Short))
        Me._Label2_1.Location = New System.Drawing.Point(93, 133)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.Size = New System.Drawing.Size(86, 15)
        '
        '_Label2_2
        '
        Me._Label2_2.BackColor = System.Drawing.Color.White
        Me._Label2_2.ForeColor = System.Drawing.Color.Black
        Me._Label2_2.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_2.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label2_2, "Label2(2)")
        Me.Label2.SetIndex(Me._Label2_2, CType(2, Short))
        Me._Label2_2.Location = New System.Drawing.Point(182, 133)
        Me._Label2_2.Name = "_Label2_2"
        Me._Label2_2.Size = New System.Drawing.Size(86, 15)
        '
        '_Label2_3
        '
        Me._Label2_3.BackColor = System.Drawing.Color.White
        Me._Label2_3.ForeColor = System.Drawing.Color.Black
        Me._Label2_3.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_3.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label2_3, "Label2(3)")
        Me.Label2.SetIndex(Me._Label2_3, CType(3, Short))
        Me._Label2_3.Location = New System.Drawing.Point(271, 133)
        Me._Label2_3.Name = "_Label2_3"
        Me._Label2_3.Size = New System.Drawing.Size(86, 15)
        '
        '_Label2_4
        '
        Me._Label2_4.BackColor = System.Drawing.Color.White
        Me._Label2_4.ForeColor = System.Drawing.Color.Black
        Me._Label2_4.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_4.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label2_4, "Label2(4)")
        Me.Label2.SetIndex(Me._Label2_4, CType(4, Short))
        Me._Label2_4.Location = New System.Drawing.Point(4, 151)
        Me._Label2_4.Name = "_Label2_4"
        Me._Label2_4.Size = New System.Drawing.Size(86, 15)
        '
        '_Label2_5
        '
        Me._Label2_5.BackColor = System.Drawing.Color.White
        Me._Label2_5.ForeColor = System.Drawing.Color.Black
        Me._Label2_5.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_5.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label2_5, "Label2(5)")
        Me.Label2.SetIndex(Me._Label2_5, CType(5, Short))
        Me._Label2_5.Location = New System.Drawing.Point(93, 151)
        Me._Label2_5.Name = "_Label2_5"
        Me._Label2_5.Size = New System.Drawing.Size(86, 15)
        '
        '_Label2_6
        '
        Me._Label2_6.BackColor = System.Drawing.Color.White
        Me._Label2_6.ForeColor = System.Drawing.Color.Black
        Me._Label2_6.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_6.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label2_6, "Label2(6)")
        Me.Label2.SetIndex(Me._Label2_6, CType(6, Short))
        Me._Label2_6.Location = New System.Drawing.Point(182, 151)
        Me._Label2_6.Name = "_Label2_6"
        Me._Label2_6.Size = New System.Drawing.Size(86, 15)
        '
        '_Label2_7
        '
        Me._Label2_7.BackColor = System.Drawing.Color.White
        Me._Label2_7.ForeColor = System.Drawing.Color.Black
        Me._Label2_7.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_7.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label2_7, "Label2(7)")
        Me.Label2.SetIndex(Me._Label2_7, CType(7, Short))
        Me._Label2_7.Location = New System.Drawing.Point(271, 151)
        Me._Label2_7.Name = "_Label2_7"
        Me._Label2_7.Size = New System.Drawing.Size(86, 15)
        '
        '_Label2_8
        '
        Me._Label2_8.BackColor = System.Drawing.Color.White
        Me._Label2_8.ForeColor = System.Drawing.Color.Black
        Me._Label2_8.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_8.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label2_8, "Label2(8)")
        Me.Label2.SetIndex(Me._Label2_8, CType(8, Short))
        Me._Label2_8.Location = New System.Drawing.Point(4, 169)
        Me._Label2_8.Name = "_Label2_8"
        Me._Label2_8.Size = New System.Drawing.Size(86, 15)
        '
        '_Label2_9
        '
        Me._Label2_9.BackColor = System.Drawing.Color.White
        Me._Label2_9.ForeColor = System.Drawing.Color.Black
        Me._Label2_9.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_9.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label2_9, "Label2(9)")
        Me.Label2.SetIndex(Me._Label2_9, CType(9, Short))
        Me._Label2_9.Location = New System.Drawing.Point(93, 169)
        Me._Label2_9.Name = "_Label2_9"
        Me._Label2_9.Size = New System.Drawing.Size(86, 15)
        '
        '_Label2_10
        '
        Me._Label2_10.BackColor = System.Drawing.Color.White
        Me._Label2_10.ForeColor = System.Drawing.Color.Black
        Me._Label2_10.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_10.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label2_10, "Label2(10)")
        Me.Label2.SetIndex(Me._Label2_10, CType(10, Short))
        Me._Label2_10.Location = New System.Drawing.Point(182, 169)
        Me._Label2_10.Name = "_Label2_10"
        Me._Label2_10.Size = New System.Drawing.Size(86, 15)
        '
        '_Label2_11
        '
        Me._Label2_11.BackColor = System.Drawing.Color.White
        Me._Label2_11.ForeColor = System.Drawing.Color.Black
        Me._Label2_11.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_11.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label2_11, "Label2(11)")
        Me.Label2.SetIndex(Me._Label2_11, CType(11, Short))
        Me._Label2_11.Location = New System.Drawing.Point(271, 169)
        Me._Label2_11.Name = "_Label2_11"
        Me._Label2_11.Size = New System.Drawing.Size(86, 15)
        '
        '_Label2_12
        '
        Me._Label2_12.BackColor = System.Drawing.Color.White
        Me._Label2_12.ForeColor = System.Drawing.Color.Black
        Me._Label2_12.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_12.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label2_12, "Label2(12)")
        Me.Label2.SetIndex(Me._Label2_12, CType(12, Short))
        Me._Label2_12.Location = New System.Drawing.Point(4, 187)
        Me._Label2_12.Name = "_Label2_12"
        Me._Label2_12.Size = New System.Drawing.Size(86, 15)
        '
        '_Label2_13
        '
        Me._Label2_13.BackColor = System.Drawing.Color.White
        Me._Label2_13.ForeColor = System.Drawing.Color.Black
        Me._Label2_13.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_13.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label2_13, "Label2(13)")
        Me.Label2.SetIndex(Me._Label2_13, CType(13, Short))
        Me._Label2_13.Location = New System.Drawing.Point(93, 187)
        Me._Label2_13.Name = "_Label2_13"
        Me._Label2_13.Size = New System.Drawing.Size(86, 15)
        '
        '_Label2_14
        '
        Me._Label2_14.BackColor = System.Drawing.Color.White
        Me._Label2_14.ForeColor = System.Drawing.Color.Black
        Me._Label2_14.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_14.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label2_14, "Label2(14)")
        Me.Label2.SetIndex(Me._Label2_14, CType(14, Short))
        Me._Label2_14.Location = New System.Drawing.Point(182, 187)
        Me._Label2_14.Name = "_Label2_14"
        Me._Label2_14.Size = New System.Drawing.Size(86, 15)
        '
        '_Label2_15
        '
        Me._Label2_15.BackColor = System.Drawing.Color.White
        Me._Label2_15.ForeColor = System.Drawing.Color.Black
        Me._Label2_15.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_15.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label2_15, "Label2(15)")
        Me.Label2.SetIndex(Me._Label2_15, CType(15, Short))
        Me._Label2_15.Location = New System.Drawing.Point(271, 187)
        Me._Label2_15.Name = "_Label2_15"
        Me._Label2_15.Size = New System.Drawing.Size(86, 15)
        '
        '_Label2_16
        '
        Me._Label2_16.BackColor = System.Drawing.Color.White
        Me._Label2_16.ForeColor = System.Drawing.Color.Black
        Me._Label2_16.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_16.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label2_16, "Label2(16)")
        Me.Label2.SetIndex(Me._Label2_16, CType(16, Short))
        Me._Label2_16.Location = New System.Drawing.Point(4, 205)
        Me._Label2_16.Name = "_Label2_16"
        Me._Label2_16.Size = New System.Drawing.Size(86, 15)
        '
        '_Label2_17
        '
        Me._Label2_17.BackColor = System.Drawing.Color.White
        Me._Label2_17.ForeColor = System.Drawing.Color.Black
        Me._Label2_17.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_17.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label2_17, "Label2(17)")
        Me.Label2.SetIndex(Me._Label2_17, CType(17, Short))
        Me._Label2_17.Location = New System.Drawing.Point(93, 205)
        Me._Label2_17.Name = "_Label2_17"
        Me._Label2_17.Size = New System.Drawing.Size(86, 15)
        '
        '_Label2_18
        '
        Me._Label2_18.BackColor = System.Drawing.Color.White
        Me._Label2_18.ForeColor = System.Drawing.Color.Black
        Me._Label2_18.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_18.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label2_18, "Label2(18)")
        Me.Label2.SetIndex(Me._Label2_18, CType(18, Short))
        Me._Label2_18.Location = New System.Drawing.Point(182, 205)
        Me._Label2_18.Name = "_Label2_18"
        Me._Label2_18.Size = New System.Drawing.Size(86, 15)
        '
        '_Label2_19
        '
        Me._Label2_19.BackColor = System.Drawing.Color.White
        Me._Label2_19.ForeColor = System.Drawing.Color.Black
        Me._Label2_19.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_19.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label2_19, "Label2(19)")
        Me.Label2.SetIndex(Me._Label2_19, CType(19, Short))
        Me._Label2_19.Location = New System.Drawing.Point(271, 205)
        Me._Label2_19.Name = "_Label2_19"
        Me._Label2_19.Size = New System.Drawing.Size(86, 15)
        '
        '_Label2_20
        '
        Me._Label2_20.BackColor = System.Drawing.Color.White
        Me._Label2_20.ForeColor = System.Drawing.Color.Black
        Me._Label2_20.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_20.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label2_20, "Label2(20)")
        Me.Label2.SetIndex(Me._Label2_20, CType(20, Short))
        Me._Label2_20.Location = New System.Drawing.Point(4, 223)
        Me._Label2_20.Name = "_Label2_20"
        Me._Label2_20.Size = New System.Drawing.Size(86, 15)
        '
        '_Label2_21
        '
        Me._Label2_21.BackColor = System.Drawing.Color.White
        Me._Label2_21.ForeColor = System.Drawing.Color.Black
        Me._Label2_21.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_21.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label2_21, "Label2(21)")
        Me.Label2.SetIndex(Me._Label2_21, CType(21, Short))
        Me._Label2_21.Location = New System.Drawing.Point(93, 223)
        Me._Label2_21.Name = "_Label2_21"
        Me._Label2_21.Size = New System.Drawing.Size(86, 15)
        '
        '_Label2_22
        '
        Me._Label2_22.BackColor = System.Drawing.Color.White
        Me._Label2_22.ForeColor = System.Drawing.Color.Black
        Me._Label2_22.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_22.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label2_22, "Label2(22)")
        Me.Label2.SetIndex(Me._Label2_22, CType(22, Short))
        Me._Label2_22.Location = New System.Drawing.Point(182, 223)
        Me._Label2_22.Name = "_Label2_22"
        Me._Label2_22.Size = New System.Drawing.Size(86, 15)
        '
        '_Label2_23
        '
        Me._Label2_23.BackColor = System.Drawing.Color.White
        Me._Label2_23.ForeColor = System.Drawing.Color.Black
        Me._Label2_23.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_23.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label2_23, "Label2(23)")
        Me.Label2.SetIndex(Me._Label2_23, CType(23, Short))
        Me._Label2_23.Location = New System.Drawing.Point(271, 223)
        Me._Label2_23.Name = "_Label2_23"
        Me._Label2_23.Size = New System.Drawing.Size(86, 15)
        '
        '_Label2_24
        '
        Me._Label2_24.BackColor = System.Drawing.Color.White
        Me._Label2_24.ForeColor = System.Drawing.Color.Black
        Me._Label2_24.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_24.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label2_24, "Label2(24)")
        Me.Label2.SetIndex(Me._Label2_24, CType(24, Short))
        Me._Label2_24.Location = New System.Drawing.Point(4, 241)
        Me._Label2_24.Name = "_Label2_24"
        Me._Label2_24.Size = New System.Drawing.Size(86, 15)
        '
        '_Label3_0
        '
        Me._Label3_0.BackColor = System.Drawing.Color.White
        Me._Label3_0.ForeColor = System.Drawing.Color.Black
        Me._Label3_0.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_0.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label3_0, "Label3(0)")
        Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
        Me._Label3_0.Location = New System.Drawing.Point(4, 262)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.Size = New System.Drawing.Size(86, 15)
        '
        '_Label3_1
        '
        Me._Label3_1.BackColor = System.Drawing.Color.White
        Me._Label3_1.ForeColor = System.Drawing.Color.Black
        Me._Label3_1.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_1.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label3_1, "Label3(1)")
        Me.Label3.SetIndex(Me._Label3_1, CType(1, Short))
        Me._Label3_1.Location = New System.Drawing.Point(93, 262)
        Me._Label3_1.Name = "_Label3_1"
        Me._Label3_1.Size = New System.Drawing.Size(86, 15)
        '
        '_Label3_2
        '
        Me._Label3_2.BackColor = System.Drawing.Color.White
        Me._Label3_2.ForeColor = System.Drawing.Color.Black
        Me._Label3_2.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_2.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label3_2, "Label3(2)")
        Me.Label3.SetIndex(Me._Label3_2, CType(2, Short))
        Me._Label3_2.Location = New System.Drawing.Point(182, 262)
        Me._Label3_2.Name = "_Label3_2"
        Me._Label3_2.Size = New System.Drawing.Size(86, 15)
        '
        '_Label3_3
        '
        Me._Label3_3.BackColor = System.Drawing.Color.White
        Me._Label3_3.ForeColor = System.Drawing.Color.Black
        Me._Label3_3.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_3.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label3_3, "Label3(3)")
        Me.Label3.SetIndex(Me._Label3_3, CType(3, Short))
        Me._Label3_3.Location = New System.Drawing.Point(271, 262)
        Me._Label3_3.Name = "_Label3_3"
        Me._Label3_3.Size = New System.Drawing.Size(86, 15)
        '
        '_Label3_4
        '
        Me._Label3_4.BackColor = System.Drawing.Color.White
        Me._Label3_4.ForeColor = System.Drawing.Color.Black
        Me._Label3_4.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_4.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label3_4, "Label3(4)")
        Me.Label3.SetIndex(Me._Label3_4, CType(4, Short))
        Me._Label3_4.Location = New System.Drawing.Point(4, 280)
        Me._Label3_4.Name = "_Label3_4"
        Me._Label3_4.Size = New System.Drawing.Size(86, 15)
        '
        '_Label3_5
        '
        Me._Label3_5.BackColor = System.Drawing.Color.White
        Me._Label3_5.ForeColor = System.Drawing.Color.Black
        Me._Label3_5.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_5.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label3_5, "Label3(5)")
        Me.Label3.SetIndex(Me._Label3_5, CType(5, Short))
        Me._Label3_5.Location = New System.Drawing.Point(93, 280)
        Me._Label3_5.Name = "_Label3_5"
        Me._Label3_5.Size = New System.Drawing.Size(86, 15)
        '
        '_Label3_6
        '
        Me._Label3_6.BackColor = System.Drawing.Color.White
        Me._Label3_6.ForeColor = System.Drawing.Color.Black
        Me._Label3_6.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_6.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label3_6, "Label3(6)")
        Me.Label3.SetIndex(Me._Label3_6, CType(6, Short))
        Me._Label3_6.Location = New System.Drawing.Point(182, 280)
        Me._Label3_6.Name = "_Label3_6"
        Me._Label3_6.Size = New System.Drawing.Size(86, 15)
        '
        '_Label3_7
        '
        Me._Label3_7.BackColor = System.Drawing.Color.White
        Me._Label3_7.ForeColor = System.Drawing.Color.Black
        Me._Label3_7.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_7.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label3_7, "Label3(7)")
        Me.Label3.SetIndex(Me._Label3_7, CType(7, Short))
        Me._Label3_7.Location = New System.Drawing.Point(271, 280)
        Me._Label3_7.Name = "_Label3_7"
        Me._Label3_7.Size = New System.Drawing.Size(86, 15)
        '
        '_Label3_8
        '
        Me._Label3_8.BackColor = System.Drawing.Color.White
        Me._Label3_8.ForeColor = System.Drawing.Color.Black
        Me._Label3_8.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_8.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label3_8, "Label3(8)")
        Me.Label3.SetIndex(Me._Label3_8, CType(8, Short))
        Me._Label3_8.Location = New System.Drawing.Point(4, 298)
        Me._Label3_8.Name = "_Label3_8"
        Me._Label3_8.Size = New System.Drawing.Size(86, 15)
        '
        '_Label3_9
        '
        Me._Label3_9.BackColor = System.Drawing.Color.White
        Me._Label3_9.ForeColor = System.Drawing.Color.Black
        Me._Label3_9.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_9.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label3_9, "Label3(9)")
        Me.Label3.SetIndex(Me._Label3_9, CType(9, Short))
        Me._Label3_9.Location = New System.Drawing.Point(93, 298)
        Me._Label3_9.Name = "_Label3_9"
        Me._Label3_9.Size = New System.Drawing.Size(86, 15)
        '
        '_Label3_10
        '
        Me._Label3_10.BackColor = System.Drawing.Color.White
        Me._Label3_10.ForeColor = System.Drawing.Color.Black
        Me._Label3_10.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_10.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label3_10, "Label3(10)")
        Me.Label3.SetIndex(Me._Label3_10, CType(10, Short))
        Me._Label3_10.Location = New System.Drawing.Point(182, 298)
        Me._Label3_10.Name = "_Label3_10"
        Me._Label3_10.Size = New System.Drawing.Size(86, 15)
        '
        '_Label3_11
        '
        Me._Label3_11.BackColor = System.Drawing.Color.White
        Me._Label3_11.ForeColor = System.Drawing.Color.Black
        Me._Label3_11.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_11.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label3_11, "Label3(11)")
        Me.Label3.SetIndex(Me._Label3_11, CType(11, Short))
        Me._Label3_11.Location = New System.Drawing.Point(271, 298)
        Me._Label3_11.Name = "_Label3_11"
        Me._Label3_11.Size = New System.Drawing.Size(86, 15)
        '
        '_Label3_12
        '
        Me._Label3_12.BackColor = System.Drawing.Color.White
        Me._Label3_12.ForeColor = System.Drawing.Color.Black
        Me._Label3_12.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_12.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label3_12, "Label3(12)")
        Me.Label3.SetIndex(Me._Label3_12, CType(12, Short))
        Me._Label3_12.Location = New System.Drawing.Point(4, 316)
        Me._Label3_12.Name = "_Label3_12"
        Me._Label3_12.Size = New System.Drawing.Size(86, 15)
        '
        '_Label3_13
        '
        Me._Label3_13.BackColor = System.Drawing.Color.White
        Me._Label3_13.ForeColor = System.Drawing.Color.Black
        Me._Label3_13.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_13.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label3_13, "Label3(13)")
        Me.Label3.SetIndex(Me._Label3_13, CType(13, Short))
        Me._Label3_13.Location = New System.Drawing.Point(93, 316)
        Me._Label3_13.Name = "_Label3_13"
        Me._Label3_13.Size = New System.Drawing.Size(86, 15)
        '
        '_Label3_14
        '
        Me._Label3_14.BackColor = System.Drawing.Color.White
        Me._Label3_14.ForeColor = System.Drawing.Color.Black
        Me._Label3_14.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_14.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label3_14, "Label3(14)")
        Me.Label3.SetIndex(Me._Label3_14, CType(14, Short))
        Me._Label3_14.Location = New System.Drawing.Point(182, 316)
        Me._Label3_14.Name = "_Label3_14"
        Me._Label3_14.Size = New System.Drawing.Size(86, 15)
        '
        '_Label3_15
        '
        Me._Label3_15.BackColor = System.Drawing.Color.White
        Me._Label3_15.ForeColor = System.Drawing.Color.Black
        Me._Label3_15.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_15.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label3_15, "Label3(15)")
        Me.Label3.SetIndex(Me._Label3_15, CType(15, Short))
        Me._Label3_15.Location = New System.Drawing.Point(271, 316)
        Me._Label3_15.Name = "_Label3_15"
        Me._Label3_15.Size = New System.Drawing.Size(86, 15)
        '
        '_Label3_16
        '
        Me._Label3_16.BackColor = System.Drawing.Color.White
        Me._Label3_16.ForeColor = System.Drawing.Color.Black
        Me._Label3_16.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_16.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label3_16, "Label3(16)")
        Me.Label3.SetIndex(Me._Label3_16, CType(16, Short))
        Me._Label3_16.Location = New System.Drawing.Point(4, 334)
        Me._Label3_16.Name = "_Label3_16"
        Me._Label3_16.Size = New System.Drawing.Size(86, 15)
        '
        '_Label3_17
        '
        Me._Label3_17.BackColor = System.Drawing.Color.White
        Me._Label3_17.ForeColor = System.Drawing.Color.Black
        Me._Label3_17.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_17.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label3_17, "Label3(17)")
        Me.Label3.SetIndex(Me._Label3_17, CType(17, Short))
        Me._Label3_17.Location = New System.Drawing.Point(93, 334)
        Me._Label3_17.Name = "_Label3_17"
        Me._Label3_17.Size = New System.Drawing.Size(86, 15)
        '
        '_Label3_18
        '
        Me._Label3_18.BackColor = System.Drawing.Color.White
        Me._Label3_18.ForeColor = System.Drawing.Color.Black
        Me._Label3_18.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_18.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label3_18, "Label3(18)")
        Me.Label3.SetIndex(Me._Label3_18, CType(18, Short))
        Me._Label3_18.Location = New System.Drawing.Point(182, 334)
        Me._Label3_18.Name = "_Label3_18"
        Me._Label3_18.Size = New System.Drawing.Size(86, 15)
        '
        '_Label3_19
        '
        Me._Label3_19.BackColor = System.Drawing.Color.White
        Me._Label3_19.ForeColor = System.Drawing.Color.Black
        Me._Label3_19.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_19.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label3_19, "Label3(19)")
        Me.Label3.SetIndex(Me._Label3_19, CType(19, Short))
        Me._Label3_19.Location = New System.Drawing.Point(271, 334)
        Me._Label3_19.Name = "_Label3_19"
        Me._Label3_19.Size = New System.Drawing.Size(86, 15)
        '
        '_Label3_20
        '
        Me._Label3_20.BackColor = System.Drawing.Color.White
        Me._Label3_20.ForeColor = System.Drawing.Color.Black
        Me._Label3_20.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_20.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label3_20, "Label3(20)")
        Me.Label3.SetIndex(Me._Label3_20, CType(20, Short))
        Me._Label3_20.Location = New System.Drawing.Point(4, 352)
        Me._Label3_20.Name = "_Label3_20"
        Me._Label3_20.Size = New System.Drawing.Size(86, 15)
        '
        '_Label3_21
        '
        Me._Label3_21.BackColor = System.Drawing.Color.White
        Me._Label3_21.ForeColor = System.Drawing.Color.Black
        Me._Label3_21.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_21.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label3_21, "Label3(21)")
        Me.Label3.SetIndex(Me._Label3_21, CType(21, Short))
        Me._Label3_21.Location = New System.Drawing.Point(93, 352)
        Me._Label3_21.Name = "_Label3_21"
        Me._Label3_21.Size = New System.Drawing.Size(86, 15)
        '
        '_Label3_22
        '
        Me._Label3_22.BackColor = System.Drawing.Color.White
        Me._Label3_22.ForeColor = System.Drawing.Color.Black
        Me._Label3_22.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_22.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label3_22, "Label3(22)")
        Me.Label3.SetIndex(Me._Label3_22, CType(22, Short))
        Me._Label3_22.Location = New System.Drawing.Point(182, 352)
        Me._Label3_22.Name = "_Label3_22"
        Me._Label3_22.Size = New System.Drawing.Size(86, 15)
        '
        '_Label3_23
        '
        Me._Label3_23.BackColor = System.Drawing.Color.White
        Me._Label3_23.ForeColor = System.Drawing.Color.Black
        Me._Label3_23.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_23.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label3_23, "Label3(23)")
        Me.Label3.SetIndex(Me._Label3_23, CType(23, Short))
        Me._Label3_23.Location = New System.Drawing.Point(271, 352)
        Me._Label3_23.Name = "_Label3_23"
        Me._Label3_23.Size = New System.Drawing.Size(86, 15)
        '
        '_Label3_24
        '
        Me._Label3_24.BackColor = System.Drawing.Color.White
        Me._Label3_24.ForeColor = System.Drawing.Color.Black
        Me._Label3_24.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_24.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label3_24, "Label3(24)")
        Me.Label3.SetIndex(Me._Label3_24, CType(24, Short))
        Me._Label3_24.Location = New System.Drawing.Point(4, 370)
        Me._Label3_24.Name = "_Label3_24"
        Me._Label3_24.Size = New System.Drawing.Size(86, 15)
        '
        '_Image2_0
        '
        Me._Image2_0.Image = CType(resources.GetObject("_Image2_0.Image"), System.Drawing.Image)
        Me._Image2_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.SetIndex(Me._Image2_0, CType(0, Short))
        Me._Image2_0.Location = New System.Drawing.Point(4, 391)
        Me._Image2_0.Name = "_Image2_0"
        Me._Image2_0.Size = New System.Drawing.Size(24, 24)
        '
        '_Image2_1
        '
        Me._Image2_1.Image = CType(resources.GetObject("_Image2_1.Image"), System.Drawing.Image)
        Me._Image2_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.SetIndex(Me._Image2_1, CType(1, Short))
        Me._Image2_1.Location = New System.Drawing.Point(31, 391)
        Me._Image2_1.Name = "_Image2_1"
        Me._Image2_1.Size = New System.Drawing.Size(24, 24)
        '
        '_Image2_2
        '
        Me._Image2_2.Image = CType(resources.GetObject("_Image2_2.Image"), System.Drawing.Image)
        Me._Image2_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.SetIndex(Me._Image2_2, CType(2, Short))
        Me._Image2_2.Location = New System.Drawing.Point(58, 391)
        Me._Image2_2.Name = "_Image2_2"
        Me._Image2_2.Size = New System.Drawing.Size(24, 24)
        '
        '_Image2_3
        '
        Me._Image2_3.Image = CType(resources.GetObject("_Image2_3.Image"), System.Drawing.Image)
        Me._Image2_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.SetIndex(Me._Image2_3, CType(3, Short))
        Me._Image2_3.Location = New System.Drawing.Point(85, 391)
        Me._Image2_3.Name = "_Image2_3"
        Me._Image2_3.Size = New System.Drawing.Size(24, 24)
        '
        '_Image2_4
        '
        Me._Image2_4.Image = CType(resources.GetObject("_Image2_4.Image"), System.Drawing.Image)
        Me._Image2_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.SetIndex(Me._Image2_4, CType(4, Short))
        Me._Image2_4.Location = New System.Drawing.Point(112, 391)
        Me._Image2_4.Name = "_Image2_4"
        Me._Image2_4.Size = New System.Drawing.Size(24, 24)
        '
        '_Image2_5
        '
        Me._Image2_5.Image = CType(resources.GetObject("_Image2_5.Image"), System.Drawing.Image)
        Me._Image2_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.SetIndex(Me._Image2_5, CType(5, Short))
        Me._Image2_5.Location = New System.Drawing.Point(139, 391)
        Me._Image2_5.Name = "_Image2_5"
        Me._Image2_5.Size = New System.Drawing.Size(24, 24)
        '
        '_Image2_6
        '
        Me._Image2_6.Image = CType(resources.GetObject("_Image2_6.Image"), System.Drawing.Image)
        Me._Image2_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.SetIndex(Me._Image2_6, CType(6, Short))
        Me._Image2_6.Location = New System.Drawing.Point(166, 391)
        Me._Image2_6.Name = "_Image2_6"
        Me._Image2_6.Size = New System.Drawing.Size(24, 24)
        '
        '_Image2_7
        '
        Me._Image2_7.Image = CType(resources.GetObject("_Image2_7.Image"), System.Drawing.Image)
        Me._Image2_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.SetIndex(Me._Image2_7, CType(7, Short))
        Me._Image2_7.Location = New System.Drawing.Point(193, 391)
        Me._Image2_7.Name = "_Image2_7"
        Me._Image2_7.Size = New System.Drawing.Size(24, 24)
        '
        '_Image2_8
        '
        Me._Image2_8.Image = CType(resources.GetObject("_Image2_8.Image"), System.Drawing.Image)
        Me._Image2_8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.SetIndex(Me._Image2_8, CType(8, Short))
        Me._Image2_8.Location = New System.Drawing.Point(220, 391)
        Me._Image2_8.Name = "_Image2_8"
        Me._Image2_8.Size = New System.Drawing.Size(24, 24)
        '
        '_Image2_9
        '
        Me._Image2_9.Image = CType(resources.GetObject("_Image2_9.Image"), System.Drawing.Image)
        Me._Image2_9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.SetIndex(Me._Image2_9, CType(9, Short))
        Me._Image2_9.Location = New System.Drawing.Point(247, 391)
        Me._Image2_9.Name = "_Image2_9"
        Me._Image2_9.Size = New System.Drawing.Size(24, 24)
        '
        '_Image2_10
        '
        Me._Image2_10.Image = CType(resources.GetObject("_Image2_10.Image"), System.Drawing.Image)
        Me._Image2_10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.SetIndex(Me._Image2_10, CType(10, Short))
        Me._Image2_10.Location = New System.Drawing.Point(274, 391)
        Me._Image2_10.Name = "_Image2_10"
        Me._Image2_10.Size = New System.Drawing.Size(24, 24)
        '
        '_Image2_11
        '
        Me._Image2_11.Image = CType(resources.GetObject("_Image2_11.Image"), System.Drawing.Image)
        Me._Image2_11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.SetIndex(Me._Image2_11, CType(11, Short))
        Me._Image2_11.Location = New System.Drawing.Point(301, 391)
        Me._Image2_11.Name = "_Image2_11"
        Me._Image2_11.Size = New System.Drawing.Size(24, 24)
        '
        '_Image2_12
        '
        Me._Image2_12.Image = CType(resources.GetObject("_Image2_12.Image"), System.Drawing.Image)
        Me._Image2_12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.SetIndex(Me._Image2_12, CType(12, Short))
        Me._Image2_12.Location = New System.Drawing.Point(328, 391)
        Me._Image2_12.Name = "_Image2_12"
        Me._Image2_12.Size = New System.Drawing.Size(24, 24)
        '
        '_Image2_13
        '
        Me._Image2_13.Image = CType(resources.GetObject("_Image2_13.Image"), System.Drawing.Image)
        Me._Image2_13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.SetIndex(Me._Image2_13, CType(13, Short))
        Me._Image2_13.Location = New System.Drawing.Point(355, 391)
        Me._Image2_13.Name = "_Image2_13"
        Me._Image2_13.Size = New System.Drawing.Size(24, 24)
        '
        '_Image2_14
        '
        Me._Image2_14.Image = CType(resources.GetObject("_Image2_14.Image"), System.Drawing.Image)
        Me._Image2_14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.SetIndex(Me._Image2_14, CType(14, Short))
        Me._Image2_14.Location = New System.Drawing.Point(382, 391)
        Me._Image2_14.Name = "_Image2_14"
        Me._Image2_14.Size = New System.Drawing.Size(24, 24)
        '
        '_Image2_15
        '
        Me._Image2_15.Image = CType(resources.GetObject("_Image2_15.Image"), System.Drawing.Image)
        Me._Image2_15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.SetIndex(Me._Image2_15, CType(15, Short))
        Me._Image2_15.Location = New System.Drawing.Point(4, 418)
        Me._Image2_15.Name = "_Image2_15"
        Me._Image2_15.Size = New System.Drawing.Size(24, 24)
        '
        '_Image2_16
        '
        Me._Image2_16.Image = CType(resources.GetObject("_Image2_16.Image"), System.Drawing.Image)
        Me._Image2_16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.SetIndex(Me._Image2_16, CType(16, Short))
        Me._Image2_16.Location = New System.Drawing.Point(31, 418)
        Me._Image2_16.Name = "_Image2_16"
        Me._Image2_16.Size = New System.Drawing.Size(24, 24)
        '
        '_Image2_17
        '
        Me._Image2_17.Image = CType(resources.GetObject("_Image2_17.Image"), System.Drawing.Image)
        Me._Image2_17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.SetIndex(Me._Image2_17, CType(17, Short))
        Me._Image2_17.Location = New System.Drawing.Point(58, 418)
        Me._Image2_17.Name = "_Image2_17"
        Me._Image2_17.Size = New System.Drawing.Size(24, 24)
        '
        '_Image2_18
        '
        Me._Image2_18.Image = CType(resources.GetObject("_Image2_18.Image"), System.Drawing.Image)
        Me._Image2_18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.SetIndex(Me._Image2_18, CType(18, Short))
        Me._Image2_18.Location = New System.Drawing.Point(85, 418)
        Me._Image2_18.Name = "_Image2_18"
        Me._Image2_18.Size = New System.Drawing.Size(24, 24)
        '
        '_Image2_19
        '
        Me._Image2_19.Image = CType(resources.GetObject("_Image2_19.Image"), System.Drawing.Image)
        Me._Image2_19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.SetIndex(Me._Image2_19, CType(19, Short))
        Me._Image2_19.Location = New System.Drawing.Point(112, 418)
        Me._Image2_19.Name = "_Image2_19"
        Me._Image2_19.Size = New System.Drawing.Size(24, 24)
        '
        '_Image2_20
        '
        Me._Image2_20.Image = CType(resources.GetObject("_Image2_20.Image"), System.Drawing.Image)
        Me._Image2_20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.SetIndex(Me._Image2_20, CType(20, Short))
        Me._Image2_20.Location = New System.Drawing.Point(139, 418)
        Me._Image2_20.Name = "_Image2_20"
        Me._Image2_20.Size = New System.Drawing.Size(24, 24)
        '
        '_Image2_21
        '
        Me._Image2_21.Image = CType(resources.GetObject("_Image2_21.Image"), System.Drawing.Image)
        Me._Image2_21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.SetIndex(Me._Image2_21, CType(21, Short))
        Me._Image2_21.Location = New System.Drawing.Point(166, 418)
        Me._Image2_21.Name = "_Image2_21"
        Me._Image2_21.Size = New System.Drawing.Size(24, 24)
        '
        '_Image2_22
        '
        Me._Image2_22.Image = CType(resources.GetObject("_Image2_22.Image"), System.Drawing.Image)
        Me._Image2_22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.SetIndex(Me._Image2_22, CType(22, Short))
        Me._Image2_22.Location = New System.Drawing.Point(193, 418)
        Me._Image2_22.Name = "_Image2_22"
        Me._Image2_22.Size = New System.Drawing.Size(24, 24)
        '
        '_Image2_23
        '
        Me._Image2_23.Image = CType(resources.GetObject("_Image2_23.Image"), System.Drawing.Image)
        Me._Image2_23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.SetIndex(Me._Image2_23, CType(23, Short))
        Me._Image2_23.Location = New System.Drawing.Point(220, 418)
        Me._Image2_23.Name = "_Image2_23"
        Me._Image2_23.Size = New System.Drawing.Size(24, 24)
        '
        '_Image2_24
        '
        Me._Image2_24.Image = CType(resources.GetObject("_Image2_24.Image"), System.Drawing.Image)
        Me._Image2_24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.SetIndex(Me._Image2_24, CType(24, Short))
        Me._Image2_24.Location = New System.Drawing.Point(247, 418)
        Me._Image2_24.Name = "_Image2_24"
        Me._Image2_24.Size = New System.Drawing.Size(24, 24)
        '
        '_Label7_0
        '
        Me._Label7_0.BackColor = System.Drawing.Color.White
        Me._Label7_0.ForeColor = System.Drawing.Color.Black
        Me._Label7_0.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label7_0.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label7_0, "Label7(0)")
        Me.Label7.SetIndex(Me._Label7_0, CType(0, Short))
        Me._Label7_0.Location = New System.Drawing.Point(4, 448)
        Me._Label7_0.Name = "_Label7_0"
        Me._Label7_0.Size = New System.Drawing.Size(86, 15)
        '
        '_Label7_1
        '
        Me._Label7_1.BackColor = System.Drawing.Color.White
        Me._Label7_1.ForeColor = System.Drawing.Color.Black
        Me._Label7_1.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label7_1.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label7_1, "Label7(1)")
        Me.Label7.SetIndex(Me._Label7_1, CType(1, Short))
        Me._Label7_1.Location = New System.Drawing.Point(93, 448)
        Me._Label7_1.Name = "_Label7_1"
        Me._Label7_1.Size = New System.Drawing.Size(86, 15)
        '
        '_Label7_2
        '
        Me._Label7_2.BackColor = System.Drawing.Color.White
        Me._Label7_2.ForeColor = System.Drawing.Color.Black
        Me._Label7_2.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label7_2.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label7_2, "Label7(2)")
        Me.Label7.SetIndex(Me._Label7_2, CType(2, Short))
        Me._Label7_2.Location = New System.Drawing.Point(182, 448)
        Me._Label7_2.Name = "_Label7_2"
        Me._Label7_2.Size = New System.Drawing.Size(86, 15)
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Text = "---"
        Me.ToolTip1.SetToolTip(Me.Label4, "Label4")
        Me.Label4.Location = New System.Drawing.Point(4, 469)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(86, 15)
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Text = "---"
        Me.ToolTip1.SetToolTip(Me.Label5, "Label5")
        Me.Label5.Location = New System.Drawing.Point(4, 490)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(86, 15)
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Text = "---"
        Me.ToolTip1.SetToolTip(Me.Label12, "Label12")
        Me.Label12.Location = New System.Drawing.Point(4, 511)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(86, 15)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Text = "---"
        Me.ToolTip1.SetToolTip(Me.Label14, "Label14")
        Me.Label14.Location = New System.Drawing.Point(4, 532)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(86, 15)
        '
        '_Image4_0
        '
        Me._Image4_0.Image = CType(resources.GetObject("_Image4_0.Image"), System.Drawing.Image)
        Me._Image4_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image4.SetIndex(Me._Image4_0, CType(0, Short))
        Me._Image4_0.Location = New System.Drawing.Point(4, 553)
        Me._Image4_0.Name = "_Image4_0"
        Me._Image4_0.Size = New System.Drawing.Size(24, 24)
        '
        '_Image4_1
        '
        Me._Image4_1.Image = CType(resources.GetObject("_Image4_1.Image"), System.Drawing.Image)
        Me._Image4_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image4.SetIndex(Me._Image4_1, CType(1, Short))
        Me._Image4_1.Location = New System.Drawing.Point(31, 553)
        Me._Image4_1.Name = "_Image4_1"
        Me._Image4_1.Size = New System.Drawing.Size(24, 24)
        '
        '_Image4_2
        '
        Me._Image4_2.Image = CType(resources.GetObject("_Image4_2.Image"), System.Drawing.Image)
        Me._Image4_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image4.SetIndex(Me._Image4_2, CType(2, Short))
        Me._Image4_2.Location = New System.Drawing.Point(58, 553)
        Me._Image4_2.Name = "_Image4_2"
        Me._Image4_2.Size = New System.Drawing.Size(24, 24)
        '
        '_Image4_3
        '
        Me._Image4_3.Image = CType(resources.GetObject("_Image4_3.Image"), System.Drawing.Image)
        Me._Image4_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image4.SetIndex(Me._Image4_3, CType(3, Short))
        Me._Image4_3.Location = New System.Drawing.Point(85, 553)
        Me._Image4_3.Name = "_Image4_3"
        Me._Image4_3.Size = New System.Drawing.Size(24, 24)
        '
        '_Image4_4
        '
        Me._Image4_4.Image = CType(resources.GetObject("_Image4_4.Image"), System.Drawing.Image)
        Me._Image4_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image4.SetIndex(Me._Image4_4, CType(4, Short))
        Me._Image4_4.Location = New System.Drawing.Point(112, 553)
        Me._Image4_4.Name = "_Image4_4"
        Me._Image4_4.Size = New System.Drawing.Size(24, 24)
        '
        '_Image6_0
        '
        Me._Image6_0.Image = CType(resources.GetObject("_Image6_0.Image"), System.Drawing.Image)
        Me._Image6_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image6.SetIndex(Me._Image6_0, CType(0, Short))
        Me._Image6_0.Location = New System.Drawing.Point(4, 583)
        Me._Image6_0.Name = "_Image6_0"
        Me._Image6_0.Size = New System.Drawing.Size(24, 24)
        '
        '_Image6_1
        '
        Me._Image6_1.Image = CType(resources.GetObject("_Image6_1.Image"), System.Drawing.Image)
        Me._Image6_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image6.SetIndex(Me._Image6_1, CType(1, Short))
        Me._Image6_1.Location = New System.Drawing.Point(31, 583)
        Me._Image6_1.Name = "_Image6_1"
        Me._Image6_1.Size = New System.Drawing.Size(24, 24)
        '
        'REACT_ROD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(418, 388)
        Me.Controls.Add(Me._Image6_1)
        Me.Controls.Add(Me._Image6_0)
        Me.Controls.Add(Me._Image4_4)
        Me.Controls.Add(Me._Image4_3)
        Me.Controls.Add(Me._Image4_2)
        Me.Controls.Add(Me._Image4_1)
        Me.Controls.Add(Me._Image4_0)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me._Label7_2)
        Me.Controls.Add(Me._Label7_1)
        Me.Controls.Add(Me._Label7_0)
        Me.Controls.Add(Me._Image2_24)
        Me.Controls.Add(Me._Image2_23)
        Me.Controls.Add(Me._Image2_22)
        Me.Controls.Add(Me._Image2_21)
        Me.Controls.Add(Me._Image2_20)
        Me.Controls.Add(Me._Image2_19)
        Me.Controls.Add(Me._Image2_18)
        Me.Controls.Add(Me._Image2_17)
        Me.Controls.Add(Me._Image2_16)
        Me.Controls.Add(Me._Image2_15)
        Me.Controls.Add(Me._Image2_14)
        Me.Controls.Add(Me._Image2_13)
        Me.Controls.Add(Me._Image2_12)
        Me.Controls.Add(Me._Image2_11)
        Me.Controls.Add(Me._Image2_10)
        Me.Controls.Add(Me._Image2_9)
        Me.Controls.Add(Me._Image2_8)
        Me.Controls.Add(Me._Image2_7)
        Me.Controls.Add(Me._Image2_6)
        Me.Controls.Add(Me._Image2_5)
        Me.Controls.Add(Me._Image2_4)
        Me.Controls.Add(Me._Image2_3)
        Me.Controls.Add(Me._Image2_2)
        Me.Controls.Add(Me._Image2_1)
        Me.Controls.Add(Me._Image2_0)
        Me.Controls.Add(Me._Label3_24)
        Me.Controls.Add(Me._Label3_23)
        Me.Controls.Add(Me._Label3_22)
        Me.Controls.Add(Me._Label3_21)
        Me.Controls.Add(Me._Label3_20)
        Me.Controls.Add(Me._Label3_19)
        Me.Controls.Add(Me._Label3_18)
        Me.Controls.Add(Me._Label3_17)
        Me.Controls.Add(Me._Label3_16)
        Me.Controls.Add(Me._Label3_15)
        Me.Controls.Add(Me._Label3_14)
        Me.Controls.Add(Me._Label3_13)
        Me.Controls.Add(Me._Label3_12)
        Me.Controls.Add(Me._Label3_11)
        Me.Controls.Add(Me._Label3_10)
        Me.Controls.Add(Me._Label3_9)
        Me.Controls.Add(Me._Label3_8)
        Me.Controls.Add(Me._Label3_7)
        Me.Controls.Add(Me._Label3_6)
        Me.Controls.Add(Me._Label3_5)
        Me.Controls.Add(Me._Label3_4)
        Me.Controls.Add(Me._Label3_3)
        Me.Controls.Add(Me._Label3_2)
        Me.Controls.Add(Me._Label3_1)
        Me.Controls.Add(Me._Label3_0)
        Me.Controls.Add(Me._Label2_24)
        Me.Controls.Add(Me._Label2_23)
        Me.Controls.Add(Me._Label2_22)
        Me.Controls.Add(Me._Label2_21)
        Me.Controls.Add(Me._Label2_20)
        Me.Controls.Add(Me._Label2_19)
        Me.Controls.Add(Me._Label2_18)
        Me.Controls.Add(Me._Label2_17)
        Me.Controls.Add(Me._Label2_16)
        Me.Controls.Add(Me._Label2_15)
        Me.Controls.Add(Me._Label2_14)
        Me.Controls.Add(Me._Label2_13)
        Me.Controls.Add(Me._Label2_12)
        Me.Controls.Add(Me._Label2_11)
        Me.Controls.Add(Me._Label2_10)
        Me.Controls.Add(Me._Label2_9)
        Me.Controls.Add(Me._Label2_8)
        Me.Controls.Add(Me._Label2_7)
        Me.Controls.Add(Me._Label2_6)
        Me.Controls.Add(Me._Label2_5)
        Me.Controls.Add(Me._Label2_4)
        Me.Controls.Add(Me._Label2_3)
        Me.Controls.Add(Me._Label2_2)
        Me.Controls.Add(Me._Label2_1)
        Me.Controls.Add(Me._Label2_0)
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
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "REACT_ROD"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Reactor Rod Control"
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
#End Region
End Class
