''' <summary>
''' Groups display-related settings into one value-type record of text fields plus five images, with
''' no logic of its own.
''' </summary>
Module modJDPstructure
    ''' <summary>
    ''' Dim inside a Structure makes each field Public; copying the structure copies the fields, but
    ''' the Image fields still share the same image objects.
    ''' </summary>
    Public Structure DisplaySettings
        Dim computer As String
        Dim monitor As String
        Dim usedp As String
        Dim dpway As String
        Dim nameprotect As String
        Dim bigo As String
        Dim rotation As String
        Dim rspeed As String
        Dim annespeed As String
        Dim annefbold As String
        Dim annefsize As String
        Dim annefont As String
        Dim annement As String
        Dim ktCode As String
        Dim complationMinute As String
        Dim weibguChoice As String
        Dim AdChoice As String
        Dim VideoPath1 As String
        Dim VideoFile1 As String
        Dim VideoPath2 As String
        Dim VideoFile2 As String
        Dim VideoVolume As String
        Dim adchgSpeed As String
        ''' <summary>
        ''' These five fields stay Nothing until an image is assigned.
        ''' </summary>
        Dim adimg1 As Image
        Dim adimg2 As Image
        Dim adimg3 As Image
        Dim adimg4 As Image
        Dim adimg5 As Image
    End Structure

End Module
