Module globalvariables

    ' The hosts file's path.
    Public HostsFile As String = "C:\Windows\System32\drivers\etc\hosts"

    ' Set by the update check in Form1_Load: "True" when the version file was read, else "False".
    Public ActiveInternetConnection As String

End Module
