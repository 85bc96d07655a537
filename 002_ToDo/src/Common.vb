' Holds the data folder and file names, date/time constants 1, 2, 4 and 8, and a shared log.
Option Strict On
Module Common
    Friend Const CN_Path As String = "Data"
    Friend Const CN_File As String = "ToDo.xml"

    Friend Const CN_FromD As Integer = 1
    Friend Const CN_FromT As Integer = 2
    Friend Const CN_ToD As Integer = 4
    Friend Const CN_ToT As Integer = 8

    Friend clsLog As New Logging.Log
End Module
