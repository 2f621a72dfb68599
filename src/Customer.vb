' The customer whose branding the program shows, read from the program's settings (App.config).
Public Module Customer
    Public Name As String
    Public GeneralDescription As String

    Public Sub LoadCustomer()
        Name = ConfigurationManager.AppSettings("Name")
        GeneralDescription = ConfigurationManager.AppSettings("GeneralDescription")
    End Sub
End Module
