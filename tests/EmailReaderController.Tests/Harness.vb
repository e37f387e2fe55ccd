Imports System.IO

<Assembly: Apartment(Threading.ApartmentState.STA)>

''' <summary>
''' Puts the user's saved settings back as they were, and opens the windows as a user would.
''' </summary>
<SetUpFixture>
Public Class Harness
    Public Const ServiceUrl As String = "http://127.0.0.1:50732/wsMain.asmx"
    Private Shared strSaved(,) As String

    <OneTimeSetUp>
    Public Sub KeepSettings()
        strSaved = GetAllSettings("salestar", "Retail")
    End Sub

    <OneTimeTearDown>
    Public Sub PutSettingsBack()
        If GetAllSettings("salestar", "Retail") IsNot Nothing Then DeleteSetting("salestar", "Retail")
        For i As Integer = 0 To If(strSaved Is Nothing, -1, strSaved.GetUpperBound(0))
            SaveSetting("salestar", "Retail", strSaved(i, 0), strSaved(i, 1))
        Next
    End Sub

    ''' <summary>Sets a saved setting as an earlier run would have left it; Nothing removes it.</summary>
    Public Shared Sub Saved(ByVal strKey As String, ByVal strValue As String)
        If strValue IsNot Nothing Then
            SaveSetting("salestar", "Retail", strKey, strValue)
        ElseIf GetSetting("salestar", "Retail", strKey, vbNullChar) <> vbNullChar Then
            DeleteSetting("salestar", "Retail", strKey)
        End If
    End Sub

    ''' <summary>Opens the login window with no saved server path and the dealer code given.</summary>
    Public Shared Function OpenLogin(ByVal strDealerCode As String) As frmAuthorise
        Saved("ServerPath", Nothing)
        Saved("DealerCode", strDealerCode)
        Dim frm As New frmAuthorise
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    Public Shared Sub CloseWindows()
        For Each frm As Form In Application.OpenForms.Cast(Of Form).ToArray
            frm.Close()
        Next
    End Sub
End Class
