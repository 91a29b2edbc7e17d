''' <summary>
''' Lets the user build a message template by inserting angle-bracketed placeholder tokens into
''' txtAdminTemplateSetting from a set of menu items, and shows or hides pnlNewTemp from a link
''' label. Every menu Click handler forwards its sender to asSetValue, so the token text comes from
''' the clicked item's Text at run time, not from the handler. asSetValue splices the token in at
''' the caret and leaves it selected, so another click puts the next token after the first one. The
''' form holds no state of its own: all template content lives in the text box.
''' </summary>
Public Class asFrmSMSToAdmin
    ''' <summary>
    ''' Inserts the item's Text wrapped in angle brackets at the caret. Any selected text stays in
    ''' place rather than being replaced, because only SelectionStart is read.
    ''' </summary>
    Public Sub asSetValue(ByVal mnu As ToolStripItem)
        Dim st As Integer = 0
        Dim str As String = ""
        Dim textAfter As String = ""
        Dim textBefore As String = ""
        str = "<" & mnu.Text & ">"
        ' The caret index splits the text into a before part and an after part. A caret at the
        ' very end is valid, since Substring(st) then returns an empty string.
        st = txtAdminTemplateSetting.SelectionStart
        textAfter = txtAdminTemplateSetting.Text.Substring(st)
        textBefore = txtAdminTemplateSetting.Text.Substring(0, st)
        ' Assigning Text resets the caret, which is why the next two lines restore the selection
        ' explicitly.
        txtAdminTemplateSetting.Text = textBefore + str + textAfter
        ' The new token is left selected. For example, with text "Hi " (caret 3) and item "QTY",
        ' the result is "Hi <QTY>", with SelectionStart 3 and SelectionLength 5.
        txtAdminTemplateSetting.SelectionStart = st
        txtAdminTemplateSetting.SelectionLength = Len(str)
        ' Gives focus back to the text box, since clicking the menu item moved focus away from it,
        ' and the highlighted token is then visible to the user.
        txtAdminTemplateSetting.Select()
    End Sub
    ''' <summary>
    ''' Each handler below is identical. Renaming a menu item's Text changes the token it inserts,
    ''' and a new placeholder needs only a menu item whose Click calls asSetValue.
    ''' </summary>
    Private Sub SCOMPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SCOMPToolStripMenuItem.Click
        asSetValue(sender)
    End Sub
    Private Sub NOOFINVOCEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NOOFINVOCEToolStripMenuItem.Click
        asSetValue(sender)
    End Sub
    Private Sub LCOMPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LCOMPToolStripMenuItem.Click
        asSetValue(sender)
    End Sub
    Private Sub PH1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PH1ToolStripMenuItem.Click
        asSetValue(sender)
    End Sub
    Private Sub PH2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PH2ToolStripMenuItem.Click
        asSetValue(sender)
    End Sub
    Private Sub PH3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PH3ToolStripMenuItem.Click
        asSetValue(sender)
    End Sub
    Private Sub EMLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EMLToolStripMenuItem.Click
        asSetValue(sender)
    End Sub
    Private Sub DLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DLToolStripMenuItem.Click
        asSetValue(sender)
    End Sub
    Private Sub CSTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSTToolStripMenuItem.Click
        asSetValue(sender)
    End Sub
    Private Sub BSTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BSTToolStripMenuItem.Click
        asSetValue(sender)
    End Sub
    Private Sub FNYRToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FNYRToolStripMenuItem.Click
        asSetValue(sender)
    End Sub
    Private Sub PARTYDToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PARTYDToolStripMenuItem.Click
        asSetValue(sender)
    End Sub
    Private Sub PARTYAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PARTYAToolStripMenuItem.Click
        asSetValue(sender)
    End Sub
    Private Sub INVDATEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INVDATEToolStripMenuItem.Click
        asSetValue(sender)
    End Sub
    Private Sub TOTAMOUNTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TOTAMOUNTToolStripMenuItem.Click
        asSetValue(sender)
    End Sub
    Private Sub GROSSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GROSSToolStripMenuItem.Click
        asSetValue(sender)
    End Sub
    Private Sub TAXToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAXToolStripMenuItem.Click
        asSetValue(sender)
    End Sub
    Private Sub DISToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DISToolStripMenuItem.Click
        asSetValue(sender)
    End Sub
    Private Sub ITMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ITMToolStripMenuItem.Click
        asSetValue(sender)
    End Sub
    Private Sub PAIDToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PAIDToolStripMenuItem.Click
        asSetValue(sender)
    End Sub
    Private Sub BALToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BALToolStripMenuItem.Click
        asSetValue(sender)
    End Sub
    Private Sub QTYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QTYToolStripMenuItem.Click
        asSetValue(sender)
    End Sub
    Private Sub FREEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FREEToolStripMenuItem.Click
        asSetValue(sender)
    End Sub
    Private Sub REPLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REPLToolStripMenuItem.Click
        asSetValue(sender)
    End Sub

    ''' <summary>
    ''' Each click flips the panel between visible and hidden, so a second click undoes the first.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        If pnlNewTemp.Visible = True Then
            pnlNewTemp.Visible = False
        Else
            pnlNewTemp.Visible = True
        End If
    End Sub
End Class
