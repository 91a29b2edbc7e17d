' A user control that fills its parent form, removes the form's border and shows the form's title
' in its own caption label. Any of six panels can be used to drag the form: mouse down starts a
' drag, move shifts the form, and up ends it.
Imports System.Windows.Forms

Public Class asFrmSkin
    Private bit As Integer

    Private p1 As Point
    Private p2 As Point

    Private Sub asFrmSkin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ParentForm.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.Dock = DockStyle.Fill
        ParentForm.TransparencyKey = Color.FromArgb(121, 121, 121)

        ' The back colour matches TransparencyKey, so any form area the control leaves uncovered
        ' is not drawn.
        ParentForm.BackColor = Color.FromArgb(121, 121, 121)
        lblFormCaption.Text = ParentForm.Text
    End Sub

    Private Sub asPMSMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseDown, Panel4.MouseDown, Panel5.MouseDown, _
        Panel6.MouseDown, Panel7.MouseDown, Panel8.MouseDown
        bit = 1
        p1 = ParentForm.Location
        ' The grab point is relative to the panel.
        p2 = e.Location
    End Sub

    Private Sub asPMSMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove, Panel4.MouseMove, Panel5.MouseMove, _
        Panel6.MouseMove, Panel7.MouseMove, Panel8.MouseMove
        If bit = 1 Then
            ' The panel moves with the form, so the offset is measured against the grab point.
            ' Grabbed at (10,5), moving to (14,7) shifts the form by (4,2).
            ParentForm.Location += (e.Location - p2)
        End If
    End Sub

    Private Sub asPMSMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseUp, Panel4.MouseUp, Panel5.MouseUp, _
        Panel6.MouseUp, Panel7.MouseUp, Panel8.MouseUp
        ' Clearing the flag makes later moves ignored until the next mouse down.
        bit = 0
    End Sub
End Class
