' Stand-in for SessionRecorder, the separate program that records sessions from the rowing
' machine. It is not part of this repository; this one only says that it was started, and from
' which folder, then exits.
Module SessionRecorder
    Sub Main()
        Console.WriteLine("SessionRecorder stand-in started in " & Environment.CurrentDirectory)
    End Sub
End Module
