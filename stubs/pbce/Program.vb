' Stand-in for pbce.exe, the outside part generator that builds each part in the CAD system.
' Neither the generator nor its CAD system can be had here: this plain stand-in only appends
' the command line that it was given, as one line, to pbce.log in its working directory.
Module Program

    Function Main() As Integer
        IO.File.AppendAllText("pbce.log", Command() & Environment.NewLine)
        Return 0
    End Function

End Module
