Imports System.Configuration
Imports System.IO
Imports System.IO.Compression
Imports System.Net
Imports System.Net.NetworkInformation
Imports System.Security.Cryptography
Imports System.Text

Module modGlobal
    ''' <summary>
    ''' SOAP client that LoadGlobalInformation calls, so it must be set first; the test harness sets
    ''' it back to Nothing before each program start.
    ''' </summary>
    Public oWS As ws.wsMainSoapClient
    ''' <summary>
    ''' After a good login the tests expect this header to carry the typed user name and the
    ''' EncodePassword hash, not the plain password.
    ''' </summary>
    Public oSoapHeader As New ws.cCalritroAuthentication
    Public mbDerect As Boolean
    Public LogedInEmployeeID As Integer
    Public LogedInSiteID As Integer

    Public Structure ConfigInfo
        Public bFound As Boolean
        Public LocalServiceAddress As String
    End Structure

    Public Function GetMachineName() As String
        Return Environment.MachineName
    End Function

    Public Function GetLocalIPAddress(ByVal strHostName As String) As String
        ' First IPv4 address DNS gives for the host, IPv6 ones skipped; with none the result is an
        ' empty string.
        For Each oAddress As IPAddress In Dns.GetHostAddresses(strHostName)
            If oAddress.AddressFamily = Sockets.AddressFamily.InterNetwork Then Return oAddress.ToString
        Next
        Return ""
    End Function

    Public Function GetMACAddress() As String
        Return NetworkInterface.GetAllNetworkInterfaces()(0).GetPhysicalAddress.ToString
    End Function

    ''' <summary>One-way hash of the text; the service compares it with what it stores.</summary>
    Public Function EncodePassword(ByVal strText As String) As String
        Using oSha As New SHA256Managed
            ' 32 hash bytes become a 44-character Base64 string; the same text always gives the
            ' same string.
            Return Convert.ToBase64String(oSha.ComputeHash(Encoding.UTF8.GetBytes(strText)))
        End Using
    End Function

    ''' <summary>The service address kept in the program's .config appSettings under the application's name.</summary>
    Public Function Config(ByVal strApplication As String) As ConfigInfo
        ' A missing key gives Nothing, so bFound is False; a key with an empty value still counts
        ' as found.
        Config.LocalServiceAddress = ConfigurationManager.AppSettings(strApplication)
        Config.bFound = Config.LocalServiceAddress IsNot Nothing
    End Function

    ''' <summary>Loads the session's company data: the DataSet's XML with its schema, GZip-compressed.</summary>
    Public Sub LoadGlobalInformation()
        Dim ds As New DataSet
        ' Uses the module's employee and site IDs, not the cSession copies, so login must set
        ' these first.
        Using oStream As New GZipStream(New MemoryStream(oWS.InitialisationRetailPrimaryByteList(LogedInEmployeeID, LogedInSiteID, 2, cSession.DealerCode)), CompressionMode.Decompress)
            ds.ReadXml(oStream, XmlReadMode.ReadSchema)
        End Using
        cSession.CompanyData = ds
    End Sub
End Module
