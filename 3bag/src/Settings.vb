''' <summary>
''' Serializable holder of public fields; a new instance starts with every integer at zero,
''' samedoaminurl True and every urls slot Nothing.
''' </summary>
<Serializable()> Public Class Settings
    ''' <summary>
    ''' Ends with a backslash, so a file name can be appended directly.
    ''' </summary>
    Private projectsPath As String = Application.StartupPath & "\projects\"

    Public shaikname As Integer = 0
    Public recordname As Integer = 0
    Public recordtype As Integer = 0
    Public ci As Integer = 0
    ''' <summary>
    ''' Upper bound 1000000 gives 1,000,001 slots, indices 0 through 1000000.
    ''' </summary>
    Public urls(1000000) As String
    Public samedoaminurl As Boolean = True
End Class
