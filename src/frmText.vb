Public Class frmText
    Public sFile As String
    Public nStart As Integer
    Private Sub frmText_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The path is sFile appended to mKouKai2.sPath, so sPath must already end with a
        ' separator. The file is opened read-only and shared for reading, and strings are read
        ' from nStart to the last byte.
        Dim fsTmp As New System.IO.FileStream(mKouKai2.sPath & sFile, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.Read)
        Dim brTmp As New System.IO.BinaryReader(fsTmp)
        Dim sText() As String
        sText = mKouKai2.LoadStr(brTmp, nStart, CInt(fsTmp.Length - 1))
        brTmp.Close()
        txtTab.Clear()
        txtTab.Lines = sText

    End Sub
End Class
