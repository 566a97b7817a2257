''' <summary>
''' Values that the whole program shares.
''' </summary>
Public Module PublicVariables
    ' The password that DataAccess and the TableAdapters open MyDatabase.sdf with.
    Public BMW As String = "NORLEVO"
    ' The copy's licence state. MainForm shows the posting buttons and Data Export when it is longer
    ' than 2 characters and the register notice when it is exactly 2, as an unregistered copy holds.
    ' Only a registration key that the vendor's check accepts raises it (CompanyInfo).
    Public MyBaseLine As String = "00"
    ' The user who logged in (MainForm.ValidateUserLogin).
    Public UserID As String = ""
End Module
