''' <summary>
''' What the signed-in session holds. Shared members, so that the names stay qualified: the
''' global LogedInEmployeeID and LogedInSiteID live beside these in modGlobal.
''' </summary>
Public Class cSession
    Public Shared CompanyData As DataSet
    Public Shared BusyMousePointer As Cursor = Cursors.WaitCursor
    Public Shared NormalMousePointer As Cursor = Cursors.Default
    Public Shared UserName As String
    Public Shared Password As String
    Public Shared DealerCode As String
    Public Shared ServerPath As String
    Public Shared MacAddress As String
    Public Shared LogedInSiteName As String
    Public Shared LogedInEmployeeID As Integer
    Public Shared LogedInSiteID As Integer
End Class
