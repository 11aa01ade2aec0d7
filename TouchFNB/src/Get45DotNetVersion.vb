Imports Microsoft.Win32

''' <summary>
''' Tells whether .NET Framework 4.5 or later is installed, from the release number the framework
''' setup writes to the registry.
''' </summary>
Public Class Get45DotNetVersion

    Public Shared Function CreateInstance() As Get45DotNetVersion
        Return New Get45DotNetVersion()
    End Function

    Public ReadOnly Property Contain45PlusFromRegistry As Boolean
        Get
            Try
                Using key As RegistryKey = RegistryKey.OpenBaseKey(RegistryHive.LocalMachine, RegistryView.Registry32).OpenSubKey("SOFTWARE\Microsoft\NET Framework Setup\NDP\v4\Full\")
                    Return key IsNot Nothing AndAlso CInt(If(key.GetValue("Release"), 0)) >= 378389
                End Using
            Catch ex As Exception
                Return False
            End Try
        End Get
    End Property

End Class
