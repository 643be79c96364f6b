''' <summary>
''' Shows help text in a single text box, with each of nine menu items loading the matching numbered
''' entry of HelpMenuPages, from index 1 to index 9. Opening the form simulates a click on the first
''' item, so page 1 is shown straight away. Every handler follows the same order: set the text
''' color, replace the text, then reset the selection.
''' </summary>
Public Class HelpInfo_form

    Private Sub HelpInfo_form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' PerformClick runs MenuItem1_Click, so the opening page and its color come from that
        ' handler.
        MenuItem1.PerformClick()
    End Sub
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Help_txtbx.ForeColor = Color.Brown
        Help_txtbx.Text = HelpMenuPages(1)
        ' A zero-length selection at index 0 puts the caret at the start with nothing highlighted.
        Help_txtbx.Select(0, 0)
    End Sub
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Help_txtbx.ForeColor = Color.Brown
        Help_txtbx.Text = HelpMenuPages(2)
        Help_txtbx.Select(0, 0)
    End Sub
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        ' Pages 3 and 4 are shown in red; every other page is brown.
        Help_txtbx.ForeColor = Color.Red
        Help_txtbx.Text = HelpMenuPages(3)
        Help_txtbx.Select(0, 0)
    End Sub
    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        Help_txtbx.ForeColor = Color.Red
        Help_txtbx.Text = HelpMenuPages(4)
        Help_txtbx.Select(0, 0)
    End Sub
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Help_txtbx.ForeColor = Color.Brown
        Help_txtbx.Text = HelpMenuPages(5)
        Help_txtbx.Select(0, 0)
    End Sub
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Help_txtbx.ForeColor = Color.Brown
        Help_txtbx.Text = HelpMenuPages(6)
        Help_txtbx.Select(0, 0)
    End Sub
    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Help_txtbx.ForeColor = Color.Brown
        Help_txtbx.Text = HelpMenuPages(7)
        Help_txtbx.Select(0, 0)
    End Sub
    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Help_txtbx.ForeColor = Color.Brown
        Help_txtbx.Text = HelpMenuPages(8)
        Help_txtbx.Select(0, 0)
    End Sub
    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9.Click
        Help_txtbx.ForeColor = Color.Brown
        ' Index 9 is the highest entry any handler reads.
        Help_txtbx.Text = HelpMenuPages(9)
        Help_txtbx.Select(0, 0)
    End Sub
End Class
