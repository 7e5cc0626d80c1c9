''' <summary>
''' The About dialog: it adds the application version to its title and opens external web pages in
''' the default browser when its labels or pictures are clicked. It also swaps a pair of picture
''' boxes when the mouse enters and leaves them, to give a hover effect.
''' </summary>
Public Class frmAbout

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()

    End Sub

    Private Sub LinkLabelTCW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'Open programmer's webpage...
        On Error Resume Next
        ' Starting a URL opens it through the shell's default browser. Any failure is swallowed by
        ' On Error Resume Next, so the dialog stays open.
        Process.Start("http://resume.programmer-site.example")
    End Sub

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Me.Text & " v" & Application.ProductVersion

    End Sub


    Private Sub PictureHHS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureHHS.Click
        'Open Page...
        On Error Resume Next
        Process.Start("http://www.sponsor-company.example")
    End Sub

    Private Sub PictureHHS_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureHHS.MouseHover
        'set with image
        On Error Resume Next
        ' The cursor is set on the whole form, not on the picture, so it stays a hand until the
        ' MouseLeave handler below resets it.
        Me.Cursor = Cursors.Hand
        ' Swapping visibility only looks right if both pictures share the same bounds, so the
        ' pointer lands on the second one.
        Me.PictureHHS.Visible = False
        Me.PictureHHSwith.Visible = True

    End Sub

  
    ''' <summary>
    ''' Opens the same page as the plain picture, so a click works in either hover state.
    ''' </summary>
    Private Sub PictureHHSwith_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureHHSwith.Click
        'open page...
        On Error Resume Next
        Process.Start("http://www.sponsor-company.example")

    End Sub

    ''' <summary>
    ''' Only the second picture restores the plain state, because it is the control under the
    ''' pointer while the hover lasts.
    ''' </summary>
    Private Sub PictureHHSwith_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureHHSwith.MouseLeave
        'set back to without image
        On Error Resume Next
        Me.PictureHHS.Visible = True
        Me.PictureHHSwith.Visible = False
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Bound through Handles to Click, so it runs on any click on the label, not only on its link
    ''' text.
    ''' </summary>
    Private Sub LinkLabelTCW_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabelTCW.Click
        'Open programmer's webpage...
        On Error Resume Next
        Process.Start("http://resume.programmer-site.example")
    End Sub

    Private Sub LinkLabelZedGraph_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelZedGraph.LinkClicked
        'Open ZedGraph Webpage on Source Forge...
        On Error Resume Next
        Process.Start("http://sourceforge.net/projects/zedgraph/")
    End Sub

    Private Sub LinkLabelDrFox_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelDrFox.LinkClicked
        'Open UCSD model author's webpage...
        On Error Resume Next
        Process.Start("http://structures.university.example/faculty_profile?fmp_recid=283#top")
    End Sub

End Class
