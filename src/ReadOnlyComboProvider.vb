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
            ' A disabled box takes no typing, picking or dropping down (Mono's ComboBox acts on the
            ' arrow keys before its KeyDown handlers could stop them).
            box.Enabled = False
            AddHandler box.BackColorChanged, AddressOf Box_BackColorChanged
        Else
            box.DropDownStyle = ComboBoxStyle.DropDown
            box.BackColor = Color.White
            box.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>Another BackColor (SetAllforEdit sets White) makes the box editable again.</summary>
    Private Sub Box_BackColorChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim box As ComboBox = DirectCast(sender, ComboBox)
        If box.BackColor <> SystemColors.Control Then
            box.Enabled = True
            RemoveHandler box.BackColorChanged, AddressOf Box_BackColorChanged
        End If
    End Sub
End Class
