''' <summary>
''' Holds the software version and the session folder and file names that the session readers join
''' onto a directory to find summary, stroke and heart-rate data.
''' </summary>
Module FileConstants
    Public Const SW_VERSION As String = "1.3.1"

    Public Const SESSION_FOLDER As String = "\LanvaroSavedSessions"
    Public Const SESSION_SUMMARY_FILE As String = "SessionSummary.cbx"
    Public Const SESSION_DATA_FILE As String = "RowerSessionFile.cbx"
    Public Const HEART_RATE_DATA_FILE As String = "HeartRateData.cbx"
    ''' <summary>
    ''' Each .fdf name is opened only when the matching .cbx file is missing from the directory.
    ''' </summary>
    Public Const FDF_SESSION_SUMMARY_FILE As String = "SessionSummary.fdf"
    Public Const FDF_SESSION_DATA_FILE As String = "RowerSessionFile.fdf"
    Public Const FDF_HEART_RATE_DATA_FILE As String = "HeartRateData.fdf"
End Module
