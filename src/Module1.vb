' Holds state shared between forms: one sound player and two flags.
Option Strict On
Option Explicit On
Module Module1
    Public Sound As New System.Media.SoundPlayer
    Public Switched As Boolean
    Public BringFront As Boolean = False
End Module
