''' <summary>
''' Makes a ComboBox read-only to the user: typing and picking change nothing, and the box is
''' shown greyed. The state lives on the box: setting DropDownStyle to DropDown, BackColor to
''' White and ForeColor to Black (as frmHCPAdd.SetAllforEdit does) makes it editable again.
''' </summary>
Public Class ReadOnlyComboProvider

    Public Sub SetReadOnly(ByVal c As Control, ByVal value As Boolean)
        Dim box As ComboBox = DirectCast(c, ComboBox)
        If value Then
            box.BackColor = SystemColors.Control
            box.ForeColor = SystemColors.GrayText
            AddHandler box.KeyDown, AddressOf Box_KeyDown
            AddHandler box.KeyPress, AddressOf Box_KeyPress
            AddHandler box.DropDown, AddressOf Box_DropDown
            AddHandler box.MouseWheel, AddressOf Box_MouseWheel
        Else
            box.DropDownStyle = ComboBoxStyle.DropDown
            box.BackColor = Color.White
            box.ForeColor = Color.Black
        End If
    End Sub

    Private Shared Function IsReadOnly(ByVal sender As Object) As Boolean
        Return DirectCast(sender, ComboBox).BackColor = SystemColors.Control
    End Function

    Private Sub Box_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
        If IsReadOnly(sender) AndAlso e.KeyCode <> Keys.Tab Then
            e.Handled = True
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub Box_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        If IsReadOnly(sender) Then e.Handled = True
    End Sub

    Private Sub Box_DropDown(ByVal sender As Object, ByVal e As EventArgs)
        If IsReadOnly(sender) Then DirectCast(sender, ComboBox).DroppedDown = False
    End Sub

    Private Sub Box_MouseWheel(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim wheel As HandledMouseEventArgs = TryCast(e, HandledMouseEventArgs)
        If wheel IsNot Nothing AndAlso IsReadOnly(sender) Then wheel.Handled = True
    End Sub
End Class
