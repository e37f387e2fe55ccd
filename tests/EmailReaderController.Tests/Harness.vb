Imports System.IO
Imports System.Net.Sockets
Imports System.Reflection

<Assembly: Apartment(Threading.ApartmentState.STA)>

''' <summary>
''' Starts the wsMain stand-in on the tests' own port, puts the user's saved settings back as they
''' were, and drives the windows as a user would.
''' </summary>
<SetUpFixture>
Public Class Harness
    Public Const ServiceUrl As String = "http://127.0.0.1:50732/wsMain.asmx"
    Private Shared oService As Process
    Private Shared strSaved(,) As String

    <OneTimeSetUp>
    Public Sub StartService()
        WindowsFormsSynchronizationContext.AutoInstall = False ' as the program's start sets it
        strSaved = GetAllSettings("salestar", "Retail")
        oService = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(TestContext.CurrentContext.TestDirectory, "wsMain.exe") & """ 50732") With {.UseShellExecute = False})
        For i As Integer = 1 To 100
            Try
                Using New TcpClient("127.0.0.1", 50732)
                End Using
                Return
            Catch ex As SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        Throw New InvalidOperationException("The wsMain stand-in did not start")
    End Sub

    <OneTimeTearDown>
    Public Sub StopService()
        oService.Kill()
        oService.WaitForExit()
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

    ''' <summary>Types the user name and password and clicks Log In; returns the texts of the message boxes, each answered with OK.</summary>
    Public Shared Function LogIn(ByVal frm As frmAuthorise, ByVal strUserName As String, ByVal strPassword As String) As List(Of String)
        frm.txtUserName.Text = strUserName
        frm.txtPassword.Text = strPassword
        Return Click(frm.btnOk)
    End Function

    ''' <summary>Clicks the button; returns the texts of the message boxes, each answered with OK.</summary>
    Public Shared Function Click(ByVal btn As Button) As List(Of String)
        Dim lstMessages As New List(Of String)
        Using oTimer As New Timer With {.Interval = 100}
            AddHandler oTimer.Tick, Sub()
                                        For Each frmOpen As Form In Application.OpenForms.Cast(Of Form).ToArray
                                            Dim oText As FieldInfo = frmOpen.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                            If oText IsNot Nothing Then
                                                lstMessages.Add(CStr(oText.GetValue(frmOpen)))
                                                frmOpen.Close()
                                            End If
                                        Next
                                    End Sub
            oTimer.Start()
            btn.PerformClick()
        End Using
        Return lstMessages
    End Function

    ''' <summary>
    ''' Runs the program as its start does, taking one step a timer tick. Returns when the program
    ''' ends; fails when a step fails or the program is still running after the last step.
    ''' </summary>
    Public Shared Sub RunProgram(ParamArray stepList() As Action)
        Dim steps As New Queue(Of Action)(stepList)
        oWS = Nothing ' a new start has no client yet
        Dim oError As Exception = Nothing
        Using oTimer As New Timer With {.Interval = 300}
            AddHandler oTimer.Tick, Sub()
                                        oTimer.Stop()
                                        Try
                                            If steps.Count = 0 Then Throw New AssertionException("The program is still running after its last step")
                                            steps.Dequeue()()
                                            oTimer.Start()
                                        Catch ex As Exception
                                            oError = ex
                                            CloseWindows()
                                        End Try
                                    End Sub
            oTimer.Start()
            Call New Global.EmailReaderController.My.MyApplication().Run(New String() {})
        End Using
        If oError IsNot Nothing Then Throw oError
    End Sub

    Public Shared Sub CloseWindows()
        For Each frm As Form In Application.OpenForms.Cast(Of Form).ToArray
            frm.Close()
        Next
    End Sub
End Class
