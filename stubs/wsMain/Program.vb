' Stand-in for the company's SOAP web service wsMain.asmx, which can't be had here. It answers
' SOAP 1.1 on 127.0.0.1 for the operations the login window calls, working on the DataSet in
' wsMain.xml; any other operation gets a SOAP fault that names it.
Imports System.IO.Compression
Imports System.Text

Module Program
    Private Const SoapNamespace As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private ReadOnly dsData As New DataSet

    Sub Main(ByVal args As String())
        Dim iPort As Integer = If(args.Length > 0, CInt(args(0)), 50731)
        dsData.ReadXml(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "wsMain.xml"))
        Dim oListener As New HttpListener
        oListener.Prefixes.Add("http://127.0.0.1:" & iPort & "/")
        oListener.Start()
        Console.WriteLine("wsMain stand-in listening on http://127.0.0.1:" & iPort & "/wsMain.asmx")
        Do
            Dim oContext As HttpListenerContext = oListener.GetContext()
            Try
                Answer(oContext)
            Catch ex As Exception
                Console.WriteLine(ex.ToString)
            Finally
                oContext.Response.Close()
            End Try
        Loop
    End Sub

    Private Sub Answer(ByVal oContext As HttpListenerContext)
        Dim oRequest As New XmlDocument
        oRequest.Load(oContext.Request.InputStream)
        Dim oNames As New XmlNamespaceManager(oRequest.NameTable)
        oNames.AddNamespace("soap", SoapNamespace)
        Dim oCall As XmlElement = CType(oRequest.SelectSingleNode("/soap:Envelope/soap:Body/*", oNames), XmlElement)
        Dim strOperation As String = oCall.LocalName
        Dim strNs As String = oCall.NamespaceURI
        Dim bServed As Boolean = Array.IndexOf({"EmployeeLogin", "EmployeeListLogin", "InitialisationRetailPrimaryByteList"}, strOperation) >= 0
        Console.WriteLine(strOperation)

        oContext.Response.StatusCode = If(bServed, 200, 500)
        oContext.Response.ContentType = "text/xml; charset=utf-8"
        Using oWriter As XmlWriter = XmlWriter.Create(oContext.Response.OutputStream, New XmlWriterSettings With {.Encoding = New UTF8Encoding(False)})
            oWriter.WriteStartElement("soap", "Envelope", SoapNamespace)
            oWriter.WriteStartElement("soap", "Body", SoapNamespace)
            If Not bServed Then
                oWriter.WriteStartElement("soap", "Fault", SoapNamespace)
                oWriter.WriteElementString("faultcode", "soap:Client")
                oWriter.WriteElementString("faultstring", "The wsMain stand-in does not serve the operation " & strOperation)
            Else
                oWriter.WriteStartElement(strOperation & "Response", strNs)
                oWriter.WriteStartElement(strOperation & "Result", strNs)
                Select Case strOperation
                    Case "EmployeeLogin"
                        Dim drEmployee As DataRow = FindEmployee(Arg(oCall, "username"), Arg(oCall, "password"), Arg(oCall, "strDealerCode"))
                        oWriter.WriteString(XmlConvert.ToString(drEmployee IsNot Nothing))
                        oWriter.WriteEndElement()
                        oWriter.WriteElementString("employeeID", strNs, If(drEmployee Is Nothing, "0", drEmployee("EmployeeID").ToString))
                    Case "EmployeeListLogin"
                        ' Schema and DiffGram go through this same writer, so the rows keep their namespace.
                        Dim ds As DataSet = DealerRows("tblEmployee", Arg(oCall, "strDealerCode"), "EmployeeID", "UserName", "bAccountLocked")
                        ds.WriteXmlSchema(oWriter)
                        ds.WriteXml(oWriter, XmlWriteMode.DiffGram)
                    Case "InitialisationRetailPrimaryByteList"
                        Dim oBytes As New MemoryStream
                        Using oZip As New GZipStream(oBytes, CompressionMode.Compress)
                            DealerRows("tblCompany", Arg(oCall, "strDealerCode")).WriteXml(oZip, XmlWriteMode.WriteSchema)
                        End Using
                        oWriter.WriteString(Convert.ToBase64String(oBytes.ToArray))
                End Select
            End If
            oWriter.WriteEndDocument()
        End Using
    End Sub

    Private Function Arg(ByVal oCall As XmlElement, ByVal strName As String) As String
        Dim oArg As XmlElement = oCall(strName, oCall.NamespaceURI)
        Return If(oArg Is Nothing, "", oArg.InnerText)
    End Function

    Private Function SameText(ByVal oValue As Object, ByVal strText As String) As Boolean
        Return String.Equals(CStr(oValue), strText, StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>The employee whose user name, encoded password and dealer code all match; the lock flag is the client's to check.</summary>
    Private Function FindEmployee(ByVal strUserName As String, ByVal strPassword As String, ByVal strDealerCode As String) As DataRow
        For Each dr As DataRow In dsData.Tables("tblEmployee").Rows
            If SameText(dr("UserName"), strUserName) AndAlso CStr(dr("Password")) = strPassword AndAlso SameText(dr("DealerCode"), strDealerCode) Then Return dr
        Next
        Return Nothing
    End Function

    ''' <summary>One dealer's rows of a table, in a DataSet of their own, with only the columns named (all when none are).</summary>
    Private Function DealerRows(ByVal strTable As String, ByVal strDealerCode As String, ByVal ParamArray strColumns() As String) As DataSet
        Dim dtDealer As DataTable = dsData.Tables(strTable).Clone
        For Each dr As DataRow In dsData.Tables(strTable).Rows
            If SameText(dr("DealerCode"), strDealerCode) Then dtDealer.ImportRow(dr)
        Next
        Dim ds As New DataSet
        ds.Tables.Add(If(strColumns.Length = 0, dtDealer, dtDealer.DefaultView.ToTable(strTable, False, strColumns)))
        ds.AcceptChanges()
        Return ds
    End Function
End Module
