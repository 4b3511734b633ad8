' Stand-in for one member of Visual Basic's run-time library, Interaction.Shell, which fails here:
' Mono's Shell starts the program by the path it is given, and MONO_IOMAP maps the backslashes of
' file paths but not of the program to start, so Guncelle's "<program folder>\dsoftw …" is not
' found. This Shell, which the program's calls reach first, writes that path with slashes and
' hands the command on to Interaction.Shell. The arguments are passed as they are.
Imports System.Text.RegularExpressions

Public Module ShellYolu

    Public Function Shell(ByVal PathName As String, Optional ByVal Style As AppWinStyle = AppWinStyle.MinimizedFocus, Optional ByVal Wait As Boolean = False, Optional ByVal Timeout As Integer = -1) As Integer
        Dim komut As Match = Regex.Match(PathName, "^\s*(""[^""]*""|\S+)(.*)$", RegexOptions.Singleline)
        Return Interaction.Shell(komut.Groups(1).Value.Replace("\", "/") & komut.Groups(2).Value, Style, Wait, Timeout)
    End Function

End Module
