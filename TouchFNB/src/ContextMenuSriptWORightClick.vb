' Context menu that cancels its own opening whenever the right mouse button is down.
Imports System.ComponentModel

Partial Public Class ContextMenuSriptWORightClick
    Inherits System.Windows.Forms.ContextMenuStrip

    Private Sub ContextMenuSriptWORightClick_Opening(sender As Object, e As CancelEventArgs) Handles Me.Opening
        ' Reads the current global mouse button state, since the event args carry no button.
        If System.Windows.Forms.Control.MouseButtons = MouseButtons.Right Then
            e.Cancel = True
        End If
    End Sub
End Class
