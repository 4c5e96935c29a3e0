''' <summary>
''' Child window of the application's main form that shows labels and keeps a loaded flag in step
''' with its own lifetime. The constructor attaches it to the main form as an MDI child. The Load
''' event raises the flag and the FormClosed event lowers it, so the flag is true only between those
''' two events.
''' </summary>
Friend Class major_sum
    Inherits System.Windows.Forms.Form
    Private Sub major_sum_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' The flag is set on load rather than in the constructor, so it stays false for an
        ' instance that was created but never shown.
        major_sum_loaded = True
    End Sub

    Private Sub major_sum_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The flag is cleared on close, so after this point it no longer reports the form as open.
        major_sum_loaded = False
    End Sub

    Private Sub _Label3_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Label3_1.Click

    End Sub

    Private Sub _Label3_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Label3_4.Click

    End Sub
    Private Sub _Label3_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Label3_2.Click

    End Sub

    Private Sub _Label3_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Label3_3.Click

    End Sub
    Private Sub _Label2_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Label2_3.Click

    End Sub

    Private Sub _Label2_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Label2_2.Click

    End Sub

    Private Sub _Label2_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Label2_1.Click

    End Sub

    Private Sub _Label2_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Label2_0.Click

    End Sub
    Private Sub _Label1_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Label1_0.Click

    End Sub
    Private Sub _Label1_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Label1_2.Click

    End Sub

    Private Sub _Label1_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Label1_1.Click

    End Sub

    Private Sub _Label1_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Label1_3.Click

    End Sub

    Private Sub _Label1_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Label1_4.Click

    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()

        MyBase.New()
        '--- This call is required by the Windows Form Designer.
        InitializeComponent()

        '--- Add any initialization after the InitializeComponent() call

        MdiParent = My.Forms.MainForm
        ' Showing the main form here makes sure the MDI container is visible whenever this child
        ' is created, even if it was hidden.
        My.Forms.MainForm.Show()
    End Sub
End Class
