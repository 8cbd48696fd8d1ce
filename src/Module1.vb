'Détecte la version de Windows
Module Module1
    ''' <summary>
    ''' Kept at module level and overwritten on every getVersion call.
    ''' </summary>
    Dim osInfo As OperatingSystem

    Sub Main()
        Console.WriteLine(getVersion)
    End Sub

    ''' <summary>
    ''' Returns Nothing when no case matches: an unlisted platform, an unlisted minor version,
    ''' or a 5.x minor not handled below.
    ''' </summary>
    Function getVersion() As String
        Dim version As String = Nothing
        'Acquiert l'objet OperatingSystem contenant des informations à propos de l'os. 
        osInfo = Environment.OSVersion

        With osInfo
            'obtient la platforme
            Select Case .Platform
                'pour Win95, 98 et Me
                Case PlatformID.Win32Windows
                    ' On the 9x platform the minor number tells the releases apart: 0, 10 and
                    ' 90.
                    Select Case .Version.Minor
                        Case 0
                            version = "Windows 95"
                        Case 10
                            If (.Version.Build And &HFFFF) = 2222 Then
                                version = "Windows 98 Second Edition"
                            Else
                                version = "Windows 98"
                            End If
                        Case 90
                            version = "Windows Me"
                    End Select

                Case PlatformID.Win32NT
                    'obtient la version
                    Select Case .Version.Major
                        ' Any NT 3.x reports as 3.51, because the minor version is not
                        ' checked.
                        Case 3
                            version = "Windows NT 3.51"
                        Case 4
                            version = "Windows NT 4.0"
                        Case 5
                            Select Case .Version.Minor
                                Case 0
                                    version = "Windows 2000"
                                Case 1
                                    version = "Windows XP"
                                Case 2
                                    version = "Windows Server 2003"
                            End Select
                        Case 6
                            ' Only 6.0 and 6.1 are named. Other 6.x minors get the
                            ' unrecognised-version text.
                            Select Case .Version.Minor
                                Case 0
                                    version = "Windows Vista"
                                Case 1
                                    version = "Windows 7"
                                Case Else
                                    version = "Version de Windows non reconnue. Une mise à jour est peut-être nécessaire."
                            End Select
                        ' Reached only for NT major versions other than 3 to 6.
                        Case Else
                            version = "Version de Windows non reconnue. Une mise à jour est peut-être nécessaire."
                    End Select
            End Select
        End With
        Return version
    End Function
End Module
