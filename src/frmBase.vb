Public Class frmBase
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' If the company flag cannot be read, the normal background from InitializeComponent
        ' stays.
        Try
            ' Only the first company row decides.
            Select Case cSession.CompanyData.Tables("tblCompany").Rows(0).Item("bTestSystem")
                Case True
                    Me.BackgroundImage = My.Resources.test_sub_page_background
                Case Else
                    Me.BackgroundImage = My.Resources.ss_inner_bg
            End Select
        Catch ex As Exception
            'ignore, most likely form is designing within the desginer.
        End Try

    End Sub
End Class
