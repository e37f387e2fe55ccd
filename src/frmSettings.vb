''' <summary>
''' Window that a successful login opens; closing it ends the running program.
''' </summary>
Public Class frmSettings

End Class
