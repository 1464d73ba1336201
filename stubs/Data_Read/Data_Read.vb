' Stand-in for Data_Read.exe, the scanner maker's reader, a device program that can't be had here.
' The scanner's memory is the text file apparaat.dat in the working folder, one record a line. The
' first of the comma-separated arguments names the file that gets the records; where apparaat.dat
' is missing nothing is written, as when the scanner does not send.
Module Data_Read

    Sub Main(ByVal args() As String)
        Dim target As String = String.Join(" ", args).Split(","c)(0)
        If IO.File.Exists("apparaat.dat") Then IO.File.Copy("apparaat.dat", target, True)
    End Sub
End Module
