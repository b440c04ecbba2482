''' <summary>
''' Settings strings shared between forms, loaded and saved by the settings form.
''' </summary>
Module Module1
    Public oddsformat As String
    Public smallest As String
    Public accuracy As String
End Module
