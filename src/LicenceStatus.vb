Module LicenceStatus
    'AppStatus : 0 = Software registered, anything else = not registered
    Public AppStatus As Integer = 1
    Public IsDemoOver As Boolean
    Public LicNo As Integer
    Public SoftType As Integer
End Module
