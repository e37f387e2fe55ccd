Imports EmailReaderController.ws

Public Class frmAuthorise
    Inherits frmBase
    ''' <summary>
    ''' Starting value only; frmAuthorise_Load replaces it with the stored DealerCode setting, and
    ''' btnSetServiceAddress_Click replaces it with the typed code.
    ''' </summary>
    Private mstrDealerCode As String = "D1"

    ''' <summary>
    ''' Filled by btnOk_Click from EmployeeListLogin. LockEmployee and LoadMessageData read it, so
    ''' they work only after a login attempt has run.
    ''' </summary>
    Private dsEmployee As DataSet
    ''' <summary>
    ''' Its table tblEmployeeIDsForGroupList lists the EmployeeID values that receive a lock notice,
    ''' one message each.
    ''' </summary>
    Private dsRecievers As DataSet
    Private dsMessageData As DataSet
    ''' <summary>
    ''' Used as the sender id for every lock notice built in btnOk_Click.
    ''' </summary>
    Private AdminId As Integer

    Private Sub pnlAdvanced_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles pnlAdvanced.Paint

    End Sub

    Private Sub btnOk_Click(sender As System.Object, e As System.EventArgs) Handles btnOk.Click
        Try
            ' The result starts as No, and only the branch for an accepted, unlocked account sets
            ' it to OK.
            Me.DialogResult = DialogResult.No
            Dim bFound As Boolean
            Dim lngSiteID As Integer = -1
            Dim bAuthorise As Boolean
            Dim ds As New DataSet
            Dim iEmployeeID As Integer
            Dim bAccountLocked As Boolean
            Dim strHostName As String
            Dim strIPAddress As String
            Dim strMacAddress As String

            strHostName = GetMachineName()

            strIPAddress = GetLocalIPAddress(strHostName)
            strMacAddress = GetMACAddress()
            Cursor = Cursors.WaitCursor
            bAuthorise = False
            Cursor = cSession.BusyMousePointer
            bFound = oWS.EmployeeLogin(txtUserName.Text.Trim, EncodePassword(txtPassword.Text.Trim), iEmployeeID, 2, strMacAddress, strIPAddress, strIPAddress, lngSiteID, bAuthorise, cSession.DealerCode)
            ' The employee list is fetched on every attempt, success or failure, because both
            ' branches below need the bAccountLocked flag.
            dsEmployee = oWS.EmployeeListLogin(txtUserName.Text.Trim, cSession.DealerCode)
            Cursor = cSession.NormalMousePointer

            If bFound Then
                If Not dsEmployee Is Nothing AndAlso dsEmployee.Tables.Count > 0 Then
                    ' Doubling single quotes escapes the name inside the Select filter. For
                    ' example, O'Brien becomes UserName='O''Brien'.
                    ds.Merge(dsEmployee.Tables("tblEmployee").Select("UserName='" & txtUserName.Text.Trim.Replace("'", "''") & "'"))
                    If ds.Tables("tblEmployee").Rows.Count > 0 Then
                        ' IIf maps a null lock flag to False, so an employee row with no value
                        ' counts as unlocked.
                        bAccountLocked = IIf(IsDBNull(ds.Tables("tblEmployee").Rows(0)("bAccountLocked")), False, ds.Tables("tblEmployee").Rows(0)("bAccountLocked"))
                    End If
                End If

                ' A correct password still fails here if the stored row is already locked.
                If Not bAccountLocked Then

                    LogedInEmployeeID = iEmployeeID
                    LogedInSiteID = lngSiteID
                    cSession.UserName = txtUserName.Text.Trim
                    cSession.Password = txtPassword.Text.Trim
                    cSession.LogedInEmployeeID = iEmployeeID
                    cSession.LogedInSiteID = lngSiteID
                    cSession.LogedInSiteName = cboSite.Text
                    ' With no site selected, 1 is saved as the last site. Otherwise the selected
                    ' SiteID is saved, and FillSites restores it on the next load.
                    If cboSite.SelectedValue Is Nothing Then
                        SaveSetting("salestar", "Retail", "LastLoginSiteID", 1)
                    Else
                        SaveSetting("salestar", "Retail", "LastLoginSiteID", cboSite.SelectedValue)
                    End If
            
                    ' Session fields are filled before this call, so LoadGlobalInformation sees
                    ' the new user and site.
                    LoadGlobalInformation()
                    ' Later SOAP calls send these credentials, with the password encoded as at
                    ' login.
                    oSoapHeader.UserName = cSession.UserName
                    oSoapHeader.Password = EncodePassword(cSession.Password)
                    DialogResult = DialogResult.OK
                    Dim frm As New frmSettings
                    frm.StartPosition = FormStartPosition.CenterScreen
                    frm.Show()
                    ' mbDerect decides between hiding and closing. btnUndo_Click uses the same
                    ' flag to end the whole application instead of only closing.
                    If mbDerect Then
                        Me.Hide()
                    Else
                        Me.Close()
                    End If
                Else
                    MsgBox("User account has been locked." & vbNewLine & _
                                "Please contact your administrator", MsgBoxStyle.Information, "Salestar Email Import")
                End If
            Else
                ' The login failed. When bAuthorise came back True, the account is locked and the
                ' receivers are notified. When it is False, the user only gets the
                ' check-your-details message.
                If bAuthorise Then
                    If Not dsEmployee Is Nothing AndAlso dsEmployee.Tables.Count > 0 Then
                        ds.Merge(dsEmployee.Tables("tblEmployee").Select("UserName='" & txtUserName.Text.Trim.Replace("'", "''") & "'"))
                        If ds.Tables("tblEmployee").Rows.Count > 0 Then
                            bAccountLocked = IIf(IsDBNull(ds.Tables("tblEmployee").Rows(0)("bAccountLocked")), False, ds.Tables("tblEmployee").Rows(0)("bAccountLocked"))
                        End If
                    End If

                    If Not bAccountLocked Then
                        ' Try to lock that account
                        If LockEmployee() Then
                            MsgBox("User account has been locked." & vbNewLine & _
                                "Please contact your administrator", MsgBoxStyle.Information, "Salestar Email Import")
                            ' Guards against a missing dataset, a missing table or an empty list
                            ' before any message data is loaded from the service.
                            If Not dsRecievers Is Nothing AndAlso dsRecievers.Tables.Count > 0 AndAlso dsRecievers.Tables("tblEmployeeIDsForGroupList").Rows.Count > 0 Then
                                dsMessageData = LoadMessageData()
                                '' Send messages here
                                For Each dr As DataRow In dsRecievers.Tables("tblEmployeeIDsForGroupList").Rows
                                    ' Each receiver adds one message row and one recipient row to
                                    ' the shared dsMessageData. Nothing is sent yet.
                                    SendMessage(dsMessageData, AdminId, CInt(dr("EmployeeID")))
                                Next
                                ' All the rows queued in the loop go to the service in this single
                                ' update.
                                UpdateData(dsMessageData)
                            End If
                        End If
                    Else
                        MsgBox("User account has been locked." & vbNewLine & _
                               "Please contact your administrator", MsgBoxStyle.Information, "Salestar Email Import")
                    End If
                Else
                    MsgBox("Please check your login information.", MsgBoxStyle.OkOnly, "Salestar Email Import")
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Salestar Email Import")
        Finally
            ' Runs after the Exit Sub above and after any caught exception, so the cursor never
            ' stays busy.
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnUndo_Click(sender As System.Object, e As System.EventArgs) Handles btnUndo.Click
        ' End stops the application at once. Close only dismisses this form.
        If mbDerect Then
            End
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Saves the dealer code and service URL, then builds a new client on that URL. Every later oWS
    ''' call in this form uses the new endpoint.
    ''' </summary>
    Private Sub btnSetServiceAddress_Click(sender As System.Object, e As System.EventArgs) Handles btnSetServiceAddress.Click
        Try
            ' Clears the site list bound to the old endpoint before switching.
            cboSite.DataSource = Nothing
            Cursor = Cursors.AppStarting
            SaveSetting("salestar", "Retail", "DealerCode", Trim(txtDealerCode.Text))
            mstrDealerCode = Trim(txtDealerCode.Text)
            cSession.DealerCode = mstrDealerCode
            cSession.ServerPath = txtUrl.Text
            oWS = New ws.wsMainSoapClient("wsMainSoap", cSession.ServerPath)
            SaveSetting("salestar", "Retail", "ServerPath", txtUrl.Text)
            btnSetServiceAddress.Enabled = False

            btnSetServiceAddress.Enabled = True
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            btnSetServiceAddress.Enabled = True
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Salestar Email Import")
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when the first tblEmployeeLock row has CanLock equal to 1. Anything else
    ''' gives False, including an empty table, which falls to the function's default value, and any
    ''' error, which is shown first.
    ''' </summary>
    Private Function CanLock(ByVal UserNAme As String) As Boolean
        Try
            Dim dsCanLock As DataSet = oWS.EmployeeListLogin(UserNAme, cSession.DealerCode)
            If Not dsCanLock Is Nothing AndAlso dsCanLock.Tables("tblEmployeeLock").Rows.Count > 0 Then
                ' Appending "" turns a null into an empty string, and Val("") is 0. So "1" gives
                ' True, while null or "0" gives False.
                If Val(dsCanLock.Tables("tblEmployeeLock").Rows(0)("CanLock") & "") = 1 Then
                    Return True
                Else
                    Return False
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Salestar Email Import")
            Return False
        End Try
    End Function

    Private Sub LoadSites()

    End Sub

    Private Sub FillSites()
        cboSite.DisplayMember = "Name"
        cboSite.ValueMember = "SiteID"
        ' "-1" is the default when no site has been saved. In that case the combo's selection is
        ' left as it is.
        Dim strLastLoginSiteID As String = GetSetting("salestar", "Retail", "LastLoginSiteID", "-1")
        If strLastLoginSiteID <> "-1" And strLastLoginSiteID <> cboSite.SelectedValue Then
            cboSite.SelectedValue = strLastLoginSiteID
        End If
    End Sub

    ''' <summary>
    ''' Marks the typed user's row as locked, sends it with EmployeeSaveLogin, and merges the
    ''' returned data back into dsEmployee. It returns True once the save call returns. It returns
    ''' False when no matching row is found or an error is shown.
    ''' </summary>
    Private Function LockEmployee() As Boolean
        ' Save that record as locked true
        ' Merge that Employee datarow to our current dataset
        Dim ds As New DataSet
        Dim iEmployeeID As Integer
        Try
            If Not dsEmployee Is Nothing AndAlso dsEmployee.Tables.Count > 0 Then
                ds.Merge(dsEmployee.Tables("tblEmployee").Select("UserName='" & txtUserName.Text.Trim.Replace("'", "''") & "'"))
                If Not ds Is Nothing AndAlso ds.Tables.Count > 0 Then
                    If ds.Tables("tblEmployee").Rows.Count > 0 Then
                        ' The change is made on the copied row in ds, not in dsEmployee. Only the
                        ' service's reply updates dsEmployee.
                        ds.Tables("tblEmployee").Rows(0)("bAccountLocked") = True
                        iEmployeeID = CInt(ds.Tables("tblEmployee").Rows(0)("EmployeeID"))
                        dsEmployee.Merge(oWS.EmployeeSaveLogin(iEmployeeID, True, ds, cSession.DealerCode))
                        Return True
                    End If
                End If
            End If
            Return False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Salestar Email Import", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Assigning to the function name makes the function return False once the Catch ends.
            LockEmployee = False
        End Try
    End Function

    ''' <summary>
    ''' Fetches the message-compose dataset with the stored Administrator row's user name and
    ''' password as credentials. It returns Nothing when that row is absent or the service rejects
    ''' the credentials.
    ''' </summary>
    Private Function LoadMessageData() As DataSet
        Try
            Dim authHeader As New ws.cCalritroAuthentication
            Dim oDS As DataSet
            Dim ds As New DataSet
            Dim bFound As Boolean

            Try
                ds.Merge(dsEmployee.Tables("tblEmployee").Select("UserName='Administrator'"))
                If Not ds Is Nothing AndAlso ds.Tables.Count > 0 Then
                    bFound = ds.Tables("tblEmployee").Rows.Count > 0
                    If bFound Then
                        authHeader.UserName = CStr(ds.Tables("tblEmployee").Rows(0)("UserName"))
                        authHeader.Password = CStr(ds.Tables("tblEmployee").Rows(0)("Password"))
                        ' The 0 and the dealer code are passed as they are. The reply supplies the
                        ' tblMessage and tblMessageRecipient tables that AssignMasterData fills.
                        oDS = oWS.MessageComposeSelect_Secure(authHeader, 0, cSession.DealerCode)
                        ' Each table must be present in the reply. A missing one makes
                        ' AddSelectColumn fail, and that error is rethrown to the caller.
                        AddSelectColumn(oDS.Tables("tblEmployee"))
                        AddSelectColumn(oDS.Tables("tblSite"))
                        AddSelectColumn(oDS.Tables("tblSecurityGroup"))
                    End If
                End If

                Return oDS
            Catch exW As Web.Services.Protocols.SoapException
                Dim s As String = exW.Message
                ' Only these two SOAP messages are shown to the user. Any other SOAP error returns
                ' Nothing without a message.
                If s.Contains("Authentication failed") Then
                    MessageBox.Show("Authentication failed", "Salestar Email Import", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    If s.Contains("Please supply credentials") Then
                        MessageBox.Show("Please supply credentials", "Salestar Email Import", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End If
                Return Nothing
            Catch ex As Exception
                Throw ex
            End Try
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' The dataset is ByRef, so rows are added to the caller's dataset. Errors are reported per
    ''' receiver and do not stop the caller's loop.
    ''' </summary>
    Private Sub SendMessage(ByRef ds As DataSet, ByVal SenderID As Integer, ByVal recieverID As Integer)
        Try
            AssignMasterData(ds, SenderID, recieverID)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Salestar Email Import")
        End Try
    End Sub

    Public Sub UpdateData(ByRef ds As DataSet)
        ' GetChanges returns Nothing when no rows were added, changed or deleted, and then no
        ' service call is made.
        Dim ChangedDataSet As DataSet = ds.GetChanges()

        If Not ChangedDataSet Is Nothing Then

            Try
                Dim oData As DataSet = oWS.MessageComposeUpdate(ChangedDataSet, cSession.DealerCode)
                ' tblMessage is emptied first so that the message rows returned by the service
                ' replace the locally added ones instead of sitting beside them.
                ds.Tables("tblMessage").Clear()
                ' With MissingSchemaAction.Ignore, tables and columns in the reply that ds lacks
                ' are dropped rather than added.
                ds.Merge(oData, False, System.Data.MissingSchemaAction.Ignore)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Salestar Email Import")
            End Try

        End If
    End Sub

    Private Sub AssignMasterData(ByRef ds As DataSet, ByVal SenderID As Integer, ByVal recieverID As Integer)
        'Creating a new messsage table
        Try
            ' The message and recipient rows are added with only the columns set here. Any other
            ' columns keep their table defaults until the service reply replaces them.
            Dim drMSG As DataRow = ds.Tables("tblMessage").NewRow
            drMSG("CreatedEmployeeID") = SenderID
            drMSG("UpdatedEmployeeID") = SenderID
            drMSG("MessageHeader") = "User Account Locked - " & txtUserName.Text.Trim
            drMSG("MessageText") = "User account of " & txtUserName.Text.Trim & " was locked at logging due to security reasons."
            ' Date.Today has no time part, so the notice expires at midnight five days after the
            ' current date.
            drMSG("ExpiryDate") = Date.Today.AddDays(5)
            drMSG("SenderID") = SenderID
            drMSG("MessageTypeID") = 3
            ds.Tables("tblMessage").Rows.Add(drMSG)

            'Creating a new reciever
            Dim drRec As DataRow = ds.Tables("tblMessageRecipient").NewRow
            ' The recipient is keyed by the receiver's EmployeeID, taken from the group list in
            ' btnOk_Click.
            drRec("UserID") = recieverID
            drRec("CreatedEmployeeID") = SenderID
            drRec("UpdatedEmployeeID") = SenderID
            drRec("bHasRead") = False
            ds.Tables("tblMessageRecipient").Rows.Add(drRec)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Salestar Email Import")
        End Try
    End Sub

    Private Sub AddSelectColumn(ByRef DT As DataTable)
        ' Adds a Boolean column that defaults to False. Calling this twice on the same table
        ' throws, because the column name would be duplicated.
        DT.Columns.Add("bSelected", Type.GetType("System.Boolean"))
        DT.Columns("bSelected").DefaultValue = False
    End Sub


    Private Sub frmAuthorise_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

    End Sub

    Private Sub frmAuthorise_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' An empty dealer code is used when none has been saved.
        mstrDealerCode = GetSetting("salestar", "Retail", "DealerCode", "")
        ' The saved ServerPath wins. Without one, the configured LocalServiceAddress is used if
        ' that config entry exists, else the built-in address.
        If Config("Salestar Email Import").bFound Then
            cSession.ServerPath = GetSetting("salestar", "Retail", "ServerPath", Config("Salestar Email Import").LocalServiceAddress)
        Else
            cSession.ServerPath = GetSetting("salestar", "Retail", "ServerPath", "http://10.0.0.40/V4_1/SalestarService/wsMain.asmx")
        End If
        ' The client must exist before LoadData and any button handler run, because they all go
        ' through oWS.
        oWS = New ws.wsMainSoapClient("wsMainSoap", cSession.ServerPath)
        txtUrl.Text = cSession.ServerPath
        txtDealerCode.Text = mstrDealerCode
        cSession.DealerCode = mstrDealerCode

        Cursor = cSession.BusyMousePointer
        LoadData()
        Cursor = cSession.NormalMousePointer
    End Sub

    ''' <summary>
    ''' Reads the MAC address into the session and restores the last site. Any error is shown, and
    ''' the form stays open.
    ''' </summary>
    Private Sub LoadData()
        Try
            cSession.MacAddress = GetMACAddress()
            FillSites()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Salestar Email Import")
        End Try
    End Sub
End Class
