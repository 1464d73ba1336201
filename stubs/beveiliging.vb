' Stand-in for the maker's licence check (beveiliging), whose code algorithm is not in the source.
' Like a licence service that can't be reached, it refuses every code.
Namespace plukscan2011

    Public Module beveiliging

        Public Function beveiligingcontrole(ByVal bedrijfsnaam As String, ByVal programmacode As Long, ByVal code As Long) As Boolean
            Return False
        End Function

        ''' <summary>
        ''' The volume serial number of a drive; here a decimal number derived from this system's
        ''' machine id.
        ''' </summary>
        Public Function GetVolumeSN(ByVal drive As String) As String
            Return CStr(Convert.ToUInt32(Strings.Left(IO.File.ReadAllText("/etc/machine-id"), 8), 16))
        End Function
    End Module
End Namespace
