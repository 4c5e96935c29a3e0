<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class feed_pmp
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
    Public WithEvents _Label3_0 As System.Windows.Forms.Label
    Public WithEvents _Label3_1 As System.Windows.Forms.Label
    Public WithEvents _Label3_2 As System.Windows.Forms.Label
    Public WithEvents _Label3_3 As System.Windows.Forms.Label
    Public WithEvents _Label3_4 As System.Windows.Forms.Label
    Public WithEvents _Label3_5 As System.Windows.Forms.Label
    Public WithEvents _Label5_0 As System.Windows.Forms.Label
    Public WithEvents _Label5_1 As System.Windows.Forms.Label
    Public WithEvents _Label5_2 As System.Windows.Forms.Label
    Public WithEvents _Label5_3 As System.Windows.Forms.Label
    Public WithEvents _Label5_4 As System.Windows.Forms.Label
    Public WithEvents _Label10_0 As System.Windows.Forms.Label
    Public WithEvents _Label10_1 As System.Windows.Forms.Label
    Public WithEvents _Label10_2 As System.Windows.Forms.Label
    Public WithEvents _Label10_3 As System.Windows.Forms.Label
    Public WithEvents _Label10_4 As System.Windows.Forms.Label
    Public WithEvents _Label10_5 As System.Windows.Forms.Label
    Public WithEvents _Label10_6 As System.Windows.Forms.Label
    Public WithEvents _Label10_7 As System.Windows.Forms.Label
    Public WithEvents Text1 As System.Windows.Forms.TextBox
    Public WithEvents Check1 As System.Windows.Forms.CheckBox
    Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label5 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label10 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(feed_pmp))
        Me._Label1_0 = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me._Label1_2 = New System.Windows.Forms.Label
        Me._Label1_3 = New System.Windows.Forms.Label
        Me._Label1_4 = New System.Windows.Forms.Label
        Me._Label1_5 = New System.Windows.Forms.Label
        Me._Label3_0 = New System.Windows.Forms.Label
        Me._Label3_1 = New System.Windows.Forms.Label
        Me._Label3_2 = New System.Windows.Forms.Label
        Me._Label3_3 = New System.Windows.Forms.Label
        Me._Label3_4 = New System.Windows.Forms.Label
        Me._Label3_5 = New System.Windows.Forms.Label
        Me._Label5_0 = New System.Windows.Forms.Label
        Me._Label5_1 = New System.Windows.Forms.Label
        Me._Label5_2 = New System.Windows.Forms.Label
        Me._Label5_3 = New System.Windows.Forms.Label
        Me._Label5_4 = New System.Windows.Forms.Label
        Me._Label10_0 = New System.Windows.Forms.Label
        Me._Label10_1 = New System.Windows.Forms.Label
        Me._Label10_2 = New System.Windows.Forms.Label
        Me._Label10_3 = New System.Windows.Forms.Label
        Me._Label10_4 = New System.Windows.Forms.Label
        Me._Label10_5 = New System.Windows.Forms.Label
        Me._Label10_6 = New System.Windows.Forms.Label
        Me._Label10_7 = New System.Windows.Forms.Label
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.Check1 = New System.Windows.Forms.CheckBox
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label10 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.Color.White
        Me._Label1_0.ForeColor = System.Drawing.Color.Black
        Me._Label1_0.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.Text = ""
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
        Me._Label1_1.Text = ""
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
        Me._Label1_2.Text = ""
        Me.ToolTip1.SetToolTip(Me._Label1_2, "Label1(2)")
        Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(4, 22)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.Color.White
        Me._Label1_3.ForeColor = System.Drawing.Color.Black
        Me._Label1_3.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_3.Text = ""
        Me.ToolTip1.SetToolTip(Me._Label1_3, "Label1(3)")
        Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
        Me._Label1_3.Location = New System.Drawing.Point(93, 22)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_4
        '
        Me._Label1_4.BackColor = System.Drawing.Color.White
        Me._Label1_4.ForeColor = System.Drawing.Color.Black
        Me._Label1_4.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_4.Text = ""
        Me.ToolTip1.SetToolTip(Me._Label1_4, "Label1(4)")
        Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
        Me._Label1_4.Location = New System.Drawing.Point(4, 40)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.Size = New System.Drawing.Size(86, 15)
        '
        '_Label1_5
        '
        Me._Label1_5.BackColor = System.Drawing.Color.White
        Me._Label1_5.ForeColor = System.Drawing.Color.Black
        Me._Label1_5.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_5.Text = ""
        Me.ToolTip1.SetToolTip(Me._Label1_5, "Label1(5)")
        Me.Label1.SetIndex(Me._Label1_5, CType(5, Short))
        Me._Label1_5.Location = New System.Drawing.Point(93, 40)
        Me._Label1_5.Name = "_Label1_5"
        Me._Label1_5.Size = New System.Drawing.Size(86, 15)
        '
        '_Label3_0
        '
        Me._Label3_0.BackColor = System.Drawing.Color.White
        Me._Label3_0.ForeColor = System.Drawing.Color.Black
        Me._Label3_0.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_0.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label3_0, "Label3(0)")
        Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
        Me._Label3_0.Location = New System.Drawing.Point(4, 61)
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
        Me._Label3_1.Location = New System.Drawing.Point(93, 61)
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
        Me._Label3_2.Location = New System.Drawing.Point(4, 79)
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
        Me._Label3_3.Location = New System.Drawing.Point(93, 79)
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
        Me._Label3_4.Location = New System.Drawing.Point(4, 97)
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
        Me._Label3_5.Location = New System.Drawing.Point(93, 97)
        Me._Label3_5.Name = "_Label3_5"
        Me._Label3_5.Size = New System.Drawing.Size(86, 15)
        '
        '_Label5_0
        '
        Me._Label5_0.BackColor = System.Drawing.Color.White
        Me._Label5_0.ForeColor = System.Drawing.Color.Black
        Me._Label5_0.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_0.Text = ""
        Me.ToolTip1.SetToolTip(Me._Label5_0, "Label5(0)")
        Me.Label5.SetIndex(Me._Label5_0, CType(0, Short))
        Me._Label5_0.Location = New System.Drawing.Point(4, 118)
        Me._Label5_0.Name = "_Label5_0"
        Me._Label5_0.Size = New System.Drawing.Size(86, 15)
        '
        '_Label5_1
        '
        Me._Label5_1.BackColor = System.Drawing.Color.White
        Me._Label5_1.ForeColor = System.Drawing.Color.Black
        Me._Label5_1.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_1.Text = ""
        Me.ToolTip1.SetToolTip(Me._Label5_1, "Label5(1)")
        Me.Label5.SetIndex(Me._Label5_1, CType(1, Short))
        Me._Label5_1.Location = New System.Drawing.Point(93, 118)
        Me._Label5_1.Name = "_Label5_1"
        Me._Label5_1.Size = New System.Drawing.Size(86, 15)
        '
        '_Label5_2
        '
        Me._Label5_2.BackColor = System.Drawing.Color.White
        Me._Label5_2.ForeColor = System.Drawing.Color.Black
        Me._Label5_2.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_2.Text = ""
        Me.ToolTip1.SetToolTip(Me._Label5_2, "Label5(2)")
        Me.Label5.SetIndex(Me._Label5_2, CType(2, Short))
        Me._Label5_2.Location = New System.Drawing.Point(4, 136)
        Me._Label5_2.Name = "_Label5_2"
        Me._Label5_2.Size = New System.Drawing.Size(86, 15)
        '
        '_Label5_3
        '
        Me._Label5_3.BackColor = System.Drawing.Color.White
        Me._Label5_3.ForeColor = System.Drawing.Color.Black
        Me._Label5_3.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_3.Text = ""
        Me.ToolTip1.SetToolTip(Me._Label5_3, "Label5(3)")
        Me.Label5.SetIndex(Me._Label5_3, CType(3, Short))
        Me._Label5_3.Location = New System.Drawing.Point(93, 136)
        Me._Label5_3.Name = "_Label5_3"
        Me._Label5_3.Size = New System.Drawing.Size(86, 15)
        '
        '_Label5_4
        '
        Me._Label5_4.BackColor = System.Drawing.Color.White
        Me._Label5_4.ForeColor = System.Drawing.Color.Black
        Me._Label5_4.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_4.Text = ""
        Me.ToolTip1.SetToolTip(Me._Label5_4, "Label5(4)")
        Me.Label5.SetIndex(Me._Label5_4, CType(4, Short))
        Me._Label5_4.Location = New System.Drawing.Point(4, 154)
        Me._Label5_4.Name = "_Label5_4"
        Me._Label5_4.Size = New System.Drawing.Size(86, 15)
        '
        '_Label10_0
        '
        Me._Label10_0.BackColor = System.Drawing.Color.White
        Me._Label10_0.ForeColor = System.Drawing.Color.Black
        Me._Label10_0.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label10_0.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label10_0, "Label10(0)")
        Me.Label10.SetIndex(Me._Label10_0, CType(0, Short))
        Me._Label10_0.Location = New System.Drawing.Point(4, 175)
        Me._Label10_0.Name = "_Label10_0"
        Me._Label10_0.Size = New System.Drawing.Size(86, 15)
        '
        '_Label10_1
        '
        Me._Label10_1.BackColor = System.Drawing.Color.White
        Me._Label10_1.ForeColor = System.Drawing.Color.Black
        Me._Label10_1.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label10_1.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label10_1, "Label10(1)")
        Me.Label10.SetIndex(Me._Label10_1, CType(1, Short))
        Me._Label10_1.Location = New System.Drawing.Point(93, 175)
        Me._Label10_1.Name = "_Label10_1"
        Me._Label10_1.Size = New System.Drawing.Size(86, 15)
        '
        '_Label10_2
        '
        Me._Label10_2.BackColor = System.Drawing.Color.White
        Me._Label10_2.ForeColor = System.Drawing.Color.Black
        Me._Label10_2.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label10_2.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label10_2, "Label10(2)")
        Me.Label10.SetIndex(Me._Label10_2, CType(2, Short))
        Me._Label10_2.Location = New System.Drawing.Point(4, 193)
        Me._Label10_2.Name = "_Label10_2"
        Me._Label10_2.Size = New System.Drawing.Size(86, 15)
        '
        '_Label10_3
        '
        Me._Label10_3.BackColor = System.Drawing.Color.White
        Me._Label10_3.ForeColor = System.Drawing.Color.Black
        Me._Label10_3.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label10_3.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label10_3, "Label10(3)")
        Me.Label10.SetIndex(Me._Label10_3, CType(3, Short))
        Me._Label10_3.Location = New System.Drawing.Point(93, 193)
        Me._Label10_3.Name = "_Label10_3"
        Me._Label10_3.Size = New System.Drawing.Size(86, 15)
        '
        '_Label10_4
        '
        Me._Label10_4.BackColor = System.Drawing.Color.White
        Me._Label10_4.ForeColor = System.Drawing.Color.Black
        Me._Label10_4.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label10_4.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label10_4, "Label10(4)")
        Me.Label10.SetIndex(Me._Label10_4, CType(4, Short))
        Me._Label10_4.Location = New System.Drawing.Point(4, 211)
        Me._Label10_4.Name = "_Label10_4"
        Me._Label10_4.Size = New System.Drawing.Size(86, 15)
        '
        '_Label10_5
        '
        Me._Label10_5.BackColor = System.Drawing.Color.White
        Me._Label10_5.ForeColor = System.Drawing.Color.Black
        Me._Label10_5.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label10_5.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label10_5, "Label10(5)")
        Me.Label10.SetIndex(Me._Label10_5, CType(5, Short))
        Me._Label10_5.Location = New System.Drawing.Point(93, 211)
        Me._Label10_5.Name = "_Label10_5"
        Me._Label10_5.Size = New System.Drawing.Size(86, 15)
        '
        '_Label10_6
        '
        Me._Label10_6.BackColor = System.Drawing.Color.White
        Me._Label10_6.ForeColor = System.Drawing.Color.Black
        Me._Label10_6.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label10_6.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label10_6, "Label10(6)")
        Me.Label10.SetIndex(Me._Label10_6, CType(6, Short))
        Me._Label10_6.Location = New System.Drawing.Point(4, 229)
        Me._Label10_6.Name = "_Label10_6"
        Me._Label10_6.Size = New System.Drawing.Size(86, 15)
        '
        '_Label10_7
        '
        Me._Label10_7.BackColor = System.Drawing.Color.White
        Me._Label10_7.ForeColor = System.Drawing.Color.Black
        Me._Label10_7.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label10_7.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label10_7, "Label10(7)")
        Me.Label10.SetIndex(Me._Label10_7, CType(7, Short))
        Me._Label10_7.Location = New System.Drawing.Point(93, 229)
        Me._Label10_7.Name = "_Label10_7"
        Me._Label10_7.Size = New System.Drawing.Size(86, 15)
        '
        'Text1
        '
        Me.Text1.Location = New System.Drawing.Point(4, 250)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(86, 20)
        '
        'Check1
        '
        Me.Check1.Text = "Auto"
        Me.Check1.Location = New System.Drawing.Point(4, 276)
        Me.Check1.Name = "Check1"
        Me.Check1.Size = New System.Drawing.Size(86, 20)
        '
        'feed_pmp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(231, 468)
        Me.Controls.Add(Me.Check1)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me._Label10_7)
        Me.Controls.Add(Me._Label10_6)
        Me.Controls.Add(Me._Label10_5)
        Me.Controls.Add(Me._Label10_4)
        Me.Controls.Add(Me._Label10_3)
        Me.Controls.Add(Me._Label10_2)
        Me.Controls.Add(Me._Label10_1)
        Me.Controls.Add(Me._Label10_0)
        Me.Controls.Add(Me._Label5_4)
        Me.Controls.Add(Me._Label5_3)
        Me.Controls.Add(Me._Label5_2)
        Me.Controls.Add(Me._Label5_1)
        Me.Controls.Add(Me._Label5_0)
        Me.Controls.Add(Me._Label3_5)
        Me.Controls.Add(Me._Label3_4)
        Me.Controls.Add(Me._Label3_3)
        Me.Controls.Add(Me._Label3_2)
        Me.Controls.Add(Me._Label3_1)
        Me.Controls.Add(Me._Label3_0)
        Me.Controls.Add(Me._Label1_5)
        Me.Controls.Add(Me._Label1_4)
        Me.Controls.Add(Me._Label1_3)
        Me.Controls.Add(Me._Label1_2)
        Me.Controls.Add(Me._Label1_1)
        Me.Controls.Add(Me._Label1_0)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "feed_pmp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Feedwater Pumps"
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
#End Region
End Class
