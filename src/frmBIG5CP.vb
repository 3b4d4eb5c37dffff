Imports System.Text
Public Class frmBIG5CP
    Public Const nCht As Integer = 950
    Public Const nScope As Integer = 120
    ''' <summary>
    ''' The grid uses 520 of these bytes: 240 two-byte codes plus one CR LF pair after every 12th
    ''' code.
    ''' </summary>
    Dim nBuffer(520) As Byte
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Dim nFull As Integer = System.Text.Encoding.GetEncoding(nCht).GetByteCount(txtTarget.Text)
        ' Needs at least two encoded bytes, and only the first two are used, so any further
        ' characters are ignored. Empty input or a single one-byte character clears the result
        ' instead.
        If nFull > 1 Then
            Dim b() As Byte = System.Text.Encoding.GetEncoding(nCht).GetBytes(txtTarget.Text)
            Dim nCode As UInt16 = b(0)
            nCode <<= 8
            ' Starts 120 codes before the typed code, so the typed code lands at index 120, which
            ' is the start of row 10 (counting from 0) in the 12-wide grid. For example, bytes A4
            ' 40 give A3C8 as the first code.
            nCode += b(1) - nScope
            Dim j As Integer = 0
            For nIdx As Integer = 0 To 239
                nBuffer(j) = (nCode >> 8) And &HFF
                nBuffer(j + 1) = nCode And &HFF
                ' After the 12th code of each row, a CR LF pair goes into the next two bytes, and
                ' j skips past it.
                If (nIdx Mod 12) = 11 Then
                    j += 2
                    nBuffer(j) = 13
                    nBuffer(j + 1) = 10
                End If
                nCode += 1
                j += 2
            Next
            txtResult.Text = System.Text.Encoding.GetEncoding(nCht).GetString(nBuffer)
        Else
            txtResult.Text = Nothing
        End If
    End Sub
End Class
