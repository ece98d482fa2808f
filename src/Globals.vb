''' <summary>
''' Values handed between the forms: the record being duplicated, the picture to enlarge and the
''' answers of the start-up dialogs.
''' </summary>
Module Globals
    ' The record copied by Duplicate Current Record
    Public G_maintext As String
    Public G_Title As String
    Public G_Date As String
    Public G_image1 As String
    Public G_image2 As String
    Public G_image3 As String
    Public G_image4 As String
    Public G_start As String
    Public G_finish As String
    Public G_distance As String
    Public G_weather As String
    Public G_SeaConditions As String
    Public G_Others As String
    Public G_Equipment As String
    Public G_windDirection As String
    Public G_WindForce As String
    Public G_user1 As String
    Public G_user2 As String
    Public G_user3 As String
    Public G_Vid1 As String
    Public G_Vid2 As String
    Public G_Image1TextLabel As String
    Public G_Image2TextLabel As String
    Public G_Image3TextLabel As String
    Public G_Image4TextLabel As String
    Public G_Vid1TextLabel As String
    Public G_Vid2TextLabel As String

    ' The picture file that Frm_actualsize shows
    Public G_imageenlarge As String

    ' Dialog answers: vbOK or vbCancel
    Public G_DialogBackupDB As Integer
    Public G_DialogReInstallDB As Integer

    ' The key typed into DialogRegProg
    Public G_RegProg As String
End Module
