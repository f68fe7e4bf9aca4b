' ************************************************************************************************
' Header
' Name: iDiskSpaceDatabaseFile.vb
' Namespace: NorleVio.Hex
' System: HESS
' Version: 1.0 (21/6/2004)
' Status: In production
' Description:
' This Interface can read info from the disk with a file database on it (Lotus Notes.nsf or older MS Access server)
' ************************************************************************************************
Public Interface iDiskSpaceDatabaseFile
    Inherits iDiskSpace

    ''' <summary>
    ''' Unlike the other SetConfig contracts here, this one takes no arguments.
    ''' </summary>
    Sub SetConfig()
End Interface
