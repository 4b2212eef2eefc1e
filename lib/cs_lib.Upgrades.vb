' cs_lib: build number, upgrade log and the per-build database updates.
Partial Public Module cs_lib

    Public Sub UpdateBuildNo(ByVal Version As String, ByVal BuildNo As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub UpdateUpgradeLogFile(ByVal LogText As String)
        Throw New NotImplementedException()
    End Sub

    Public Sub BuildUpdate_ApplyWebConfigChanges()
        Throw New NotImplementedException()
    End Sub

    Public Sub Apply_Build_5100_Updates()
        Throw New NotImplementedException()
    End Sub

    Public Sub Apply_Build_5102_Updates()
        Throw New NotImplementedException()
    End Sub

    Public Sub Apply_Build_5110_Updates()
        Throw New NotImplementedException()
    End Sub

    Public Sub Apply_Build_5115_Updates()
        Throw New NotImplementedException()
    End Sub

    Public Sub Apply_Build_5116_Updates()
        Throw New NotImplementedException()
    End Sub

    Public Sub Apply_Build_5118_Updates()
        Throw New NotImplementedException()
    End Sub

    Public Sub Apply_Build_5137_Updates()
        Throw New NotImplementedException()
    End Sub

    Public Sub Apply_Build_5200_Updates()
        Throw New NotImplementedException()
    End Sub

    Public Sub Apply_Build_5300_Updates()
        Throw New NotImplementedException()
    End Sub

    Public Sub Build_5400_Updates()
        Throw New NotImplementedException()
    End Sub

    Public Sub Build_5401_Updates()
        Throw New NotImplementedException()
    End Sub

    Public Sub Build_5402_Updates()
        Throw New NotImplementedException()
    End Sub

    Public Sub Build_5416_Updates()
        Throw New NotImplementedException()
    End Sub

    Public Sub Build_5426_Updates()
        Throw New NotImplementedException()
    End Sub

    Public Sub Build_5458_Updates()
        Throw New NotImplementedException()
    End Sub

    Public Sub Build_5462_Updates()
        Throw New NotImplementedException()
    End Sub

    Public Sub Build_5500_Updates()
        Throw New NotImplementedException()
    End Sub

    Public Sub Build_5532_Updates()
        Throw New NotImplementedException()
    End Sub

    Public Sub Build_5547_Updates()
        Throw New NotImplementedException()
    End Sub

    Public Sub Build_5556_Updates()
        Throw New NotImplementedException()
    End Sub

    Public Sub Build_5570_Updates()
        Throw New NotImplementedException()
    End Sub

    Public Sub Build_5581_Updates()
        Throw New NotImplementedException()
    End Sub

    Public Sub Build_5595_Updates()
        Throw New NotImplementedException()
    End Sub

    Public Sub Build_5603_Updates()
        Throw New NotImplementedException()
    End Sub

    Public Sub Build_5617_Updates()
        Throw New NotImplementedException()
    End Sub

    Public Sub Build_5623_Updates()
        Throw New NotImplementedException()
    End Sub

    Public Sub Build_6000_Updates()
        Throw New NotImplementedException()
    End Sub

    Public Sub Build_6057_Updates()
        Throw New NotImplementedException()
    End Sub

    Public Sub Build_6080_Updates()
        Throw New NotImplementedException()
    End Sub
End Module
