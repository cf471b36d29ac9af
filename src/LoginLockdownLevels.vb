''' <summary>
''' Indicates the seriousness of the lockdown
''' It is used in the Login Lockdown control
''' </summary>
Public Enum LoginLockdownLevels As Integer

    ''' <summary>
    ''' Warning does not do anything other than warn the user
    ''' </summary>
    Warning

    ''' <summary>
    ''' Will actually prevent a login
    ''' </summary>
    [Error]

End Enum
