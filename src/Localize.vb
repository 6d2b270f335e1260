Imports Microsoft.Win32

Public Partial Class Localize

    ''' <summary>
    ''' Get localize word with forking language.
    ''' </summary>
    Public Shared Function L(value As String) As String
        Select CULTURENAME
            ' Only the exact string "zh-TW" selects Chinese, so "zh-CN" or "de-DE" gets the
            ' English text.
            Case "zh-TW"''Chinese
                If (Chinese.Localize.Keys.Contains(value)) Then
                    Return Chinese.Localize(value)
                Else
                    ' A key missing from the table is returned unchanged.
                    Return value
                End If
            Case "en-US"''English
                Return value
            Case Else''Default to English
                Return value
        End Select
    End Function

    ''' <summary>
    ''' Get Culture name of the game in the registry.
    ''' </summary>
    Private Shared ReadOnly Property CULTURENAME() As String
        Get
            Dim gameKey As RegistryKey
            Dim locale As String
            ' The key is opened read-only, and it is read again on every L call because nothing is
            ' cached.
            gameKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Sims\The Sims 3", False)
            locale = gameKey?.GetValue("Locale")?.ToString
            gameKey?.Close()
            Return locale
        End Get
    End Property

End Class
