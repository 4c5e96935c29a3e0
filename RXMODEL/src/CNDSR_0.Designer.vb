<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CNDSR_0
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
    Public WithEvents _Label3_0 As System.Windows.Forms.Label
    Public WithEvents _Label4_0 As System.Windows.Forms.Label
    Public WithEvents _Label4_1 As System.Windows.Forms.Label
    Public WithEvents _Label4_2 As System.Windows.Forms.Label
    Public WithEvents _Label4_3 As System.Windows.Forms.Label
    Public WithEvents _Label10_0 As System.Windows.Forms.Label
    Public WithEvents _Label10_1 As System.Windows.Forms.Label
    Public WithEvents _Label10_2 As System.Windows.Forms.Label
    Public WithEvents _Label10_3 As System.Windows.Forms.Label
    Public WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label4 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label10 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CNDSR_0))
        Me._Label3_0 = New System.Windows.Forms.Label
        Me._Label4_0 = New System.Windows.Forms.Label
        Me._Label4_1 = New System.Windows.Forms.Label
        Me._Label4_2 = New System.Windows.Forms.Label
        Me._Label4_3 = New System.Windows.Forms.Label
        Me._Label10_0 = New System.Windows.Forms.Label
        Me._Label10_1 = New System.Windows.Forms.Label
        Me._Label10_2 = New System.Windows.Forms.Label
        Me._Label10_3 = New System.Windows.Forms.Label
        Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label10 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_Label3_0
        '
        Me._Label3_0.BackColor = System.Drawing.Color.White
        Me._Label3_0.ForeColor = System.Drawing.Color.Black
        Me._Label3_0.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_0.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label3_0, "Label3(0)")
        Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
        Me._Label3_0.Location = New System.Drawing.Point(4, 4)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.Size = New System.Drawing.Size(86, 15)
        '
        '_Label4_0
        '
        Me._Label4_0.BackColor = System.Drawing.Color.White
        Me._Label4_0.ForeColor = System.Drawing.Color.Black
        Me._Label4_0.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_0.Text = ""
        Me.ToolTip1.SetToolTip(Me._Label4_0, "Label4(0)")
        Me.Label4.SetIndex(Me._Label4_0, CType(0, Short))
        Me._Label4_0.Location = New System.Drawing.Point(4, 25)
        Me._Label4_0.Name = "_Label4_0"
        Me._Label4_0.Size = New System.Drawing.Size(86, 15)
        '
        '_Label4_1
        '
        Me._Label4_1.BackColor = System.Drawing.Color.White
        Me._Label4_1.ForeColor = System.Drawing.Color.Black
        Me._Label4_1.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_1.Text = ""
        Me.ToolTip1.SetToolTip(Me._Label4_1, "Label4(1)")
        Me.Label4.SetIndex(Me._Label4_1, CType(1, Short))
        Me._Label4_1.Location = New System.Drawing.Point(93, 25)
        Me._Label4_1.Name = "_Label4_1"
        Me._Label4_1.Size = New System.Drawing.Size(86, 15)
        '
        '_Label4_2
        '
        Me._Label4_2.BackColor = System.Drawing.Color.White
        Me._Label4_2.ForeColor = System.Drawing.Color.Black
        Me._Label4_2.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_2.Text = ""
        Me.ToolTip1.SetToolTip(Me._Label4_2, "Label4(2)")
        Me.Label4.SetIndex(Me._Label4_2, CType(2, Short))
        Me._Label4_2.Location = New System.Drawing.Point(4, 43)
        Me._Label4_2.Name = "_Label4_2"
        Me._Label4_2.Size = New System.Drawing.Size(86, 15)
        '
        '_Label4_3
        '
        Me._Label4_3.BackColor = System.Drawing.Color.White
        Me._Label4_3.ForeColor = System.Drawing.Color.Black
        Me._Label4_3.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_3.Text = ""
        Me.ToolTip1.SetToolTip(Me._Label4_3, "Label4(3)")
        Me.Label4.SetIndex(Me._Label4_3, CType(3, Short))
        Me._Label4_3.Location = New System.Drawing.Point(93, 43)
        Me._Label4_3.Name = "_Label4_3"
        Me._Label4_3.Size = New System.Drawing.Size(86, 15)
        '
        '_Label10_0
        '
        Me._Label10_0.BackColor = System.Drawing.Color.White
        Me._Label10_0.ForeColor = System.Drawing.Color.Black
        Me._Label10_0.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label10_0.Text = "---"
        Me.ToolTip1.SetToolTip(Me._Label10_0, "Label10(0)")
        Me.Label10.SetIndex(Me._Label10_0, CType(0, Short))
        Me._Label10_0.Location = New System.Drawing.Point(4, 64)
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
        Me._Label10_1.Location = New System.Drawing.Point(93, 64)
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
        Me._Label10_2.Location = New System.Drawing.Point(4, 82)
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
        Me._Label10_3.Location = New System.Drawing.Point(93, 82)
        Me._Label10_3.Name = "_Label10_3"
        Me._Label10_3.Size = New System.Drawing.Size(86, 15)
        '
        'CNDSR_0
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(235, 130)
        Me.Controls.Add(Me._Label10_3)
        Me.Controls.Add(Me._Label10_2)
        Me.Controls.Add(Me._Label10_1)
        Me.Controls.Add(Me._Label10_0)
        Me.Controls.Add(Me._Label4_3)
        Me.Controls.Add(Me._Label4_2)
        Me.Controls.Add(Me._Label4_1)
        Me.Controls.Add(Me._Label4_0)
        Me.Controls.Add(Me._Label3_0)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "CNDSR_0"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Condenser"
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
#End Region
End Class
