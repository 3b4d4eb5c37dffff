''' <summary>
''' Starts the program's forms as a user meets them. Before each start the stand-in game folder is
''' written anew into the test output folder, which is the program's own folder
''' (Application.StartupPath) under the xunit console runner.
''' </summary>
Module mStart
    ''' <summary>
    ''' A shown frmMain over a fresh stand-in game folder.
    ''' </summary>
    Public Function NewMain() As frmMain
        GameDir.mGameDir.Write(Application.StartupPath)
        Dim oMain As New frmMain
        oMain.Show()
        Return oMain
    End Function

    ''' <summary>
    ''' Brings v_oPage forward, as a user does before a button on it can be clicked, and clicks
    ''' v_oButton.
    ''' </summary>
    Public Sub Click(ByVal v_oMain As frmMain, ByVal v_oPage As TabPage, ByVal v_oButton As Button)
        v_oMain.tabMain.SelectTab(v_oPage)
        v_oButton.PerformClick()
    End Sub

    ''' <summary>
    ''' Clicks v_oItem, which opens a modal dialog of type T; v_oAct works in the dialog, which is
    ''' then closed and handed back for the test to read.
    ''' </summary>
    Public Function OnDialog(Of T As Form)(ByVal v_oItem As ToolStripItem, ByVal v_oAct As Action(Of T)) As T
        Dim oDialog As T = Nothing
        Using oTimer As New Timer With {.Interval = 50}
            AddHandler oTimer.Tick, Sub()
                                        oDialog = Application.OpenForms.OfType(Of T).FirstOrDefault
                                        If oDialog IsNot Nothing Then
                                            oTimer.Stop()
                                            v_oAct(oDialog)
                                            oDialog.Close()
                                        End If
                                    End Sub
            oTimer.Start()
            v_oItem.PerformClick()
        End Using
        Return oDialog
    End Function
End Module
