Public Class frmTransit
    Private Sub btn2Code_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2Code.Click
        ' Empty input clears the code box instead of encoding. Otherwise mTextCodec's bytes are
        ' shown as space-separated hex.
        If (txtChar.Text.Length > 0) Then
            txtCode.Text = Byte2HexStr(mTextCodec.Encode(txtChar.Text))
        Else
            txtCode.Text = Nothing
        End If
    End Sub

    Private Sub btn2Char_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2Char.Click
        ' The hex text is parsed back to bytes, with bad tokens becoming FF, and then decoded by
        ' mTextCodec.
        txtChar.Text = mTextCodec.Decode(HexStr2Byte(txtCode.Text), 0, 0, Nothing)
    End Sub
End Class
