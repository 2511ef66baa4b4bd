' Declares bit-flag option and state enumerations for a synchronization job, a set of animation
' identifiers, and an EventArgs type that carries a job's state together with the options it used.
#Region "   Enumerations "
#Region "       Sync "
''' <summary>
''' Each value is a distinct power of two, so options combine with Or and are tested with And; for
''' example, 1 Or 1024 gives 1025, which means copy subdirectories and log.
''' </summary>
Public Enum SyncOptions
    SyncDefault = 0
    SyncCopySubDirectories = 1
    SyncCopyEmptySubDirectories = 2
    SyncOverWriteReadOnly = 4
    SyncPreserveNewerFiles = 8
    SyncCopyOnlyExistingFiles = 16
    SyncSynchronize = 32
    SyncDontPromptBeforeCreatingFiles = 64
    SyncDontPromptBeforeDeletingFiles = 128
    SyncPromptBeforeClosingWindow = 256
    SyncDontStopOnErrors = 512
    SyncLog = 1024
    SyncQuick = 2048
    SyncCopyAcl = 4096
    SyncCopyAttributes = 8192
    SyncCopySamba = 16384
End Enum 'SyncOptions


''' <summary>
''' SyncStopped is zero and every other state has its own bit, so a mask such as SyncSucceeded Or
''' SyncNothingToDo (96) can test several states at once.
''' </summary>
Public Enum SyncStatus
    SyncStopped = 0
    SyncDeferred = 1 << 0
    SyncReady = 1 << 1
    SyncRunning = 1 << 2
    SyncCancelling = 1 << 3
    SyncStopping = 1 << 4
    SyncSucceeded = 1 << 5
    SyncNothingToDo = 1 << 6
    SyncFailed = 1 << 7
    SyncCancelled = 1 << 8
End Enum
#End Region
#Region "       AVI "
Public Enum AVIFileType
    ''' <summary>
    ''' NoAnimation is -1, which keeps it apart from ExternalFile at 0.
    ''' </summary>
    NoAnimation = -1
    ExternalFile = 0
    Search4Folder = 150
    Search4Computer = 152
    Search4File = 151
    SearchWeb = 166
    CopySettings = 165
    CopyFile = 161
    DeleteFile = 164
    MoveFile = 160
    Delete2RecycleBin = 162
    CleanRecycleBin = 163
End Enum
#End Region
#End Region 'Enumerations


Public Class SynchroResults
    Inherits EventArgs
    Public Status As SyncStatus
    Public Options As SyncOptions
    ''' <summary>
    ''' Both values are stored exactly as passed, with no check that they are valid combinations.
    ''' </summary>
    Public Sub New(ByVal SyncStatus As SyncStatus, ByVal SyncOptions As SyncOptions)
        Me.Status = SyncStatus
        Me.Options = SyncOptions
    End Sub
End Class
