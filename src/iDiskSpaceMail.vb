' ************************************************************************************************
' Header
' Name: iDiskSpaceMail.vb
' Namespace: NorleVio.Hex
' System: HESS
' Version: 1.0 (21/6/2004)
' Status: In production
' Description:
' This Interface can read info from the disk with EMAIL stuff on it
' ************************************************************************************************
Public Interface iDiskSpaceMail
    Inherits iDiskSpace

    ''' <summary>
    ''' These are five fixed slots rather than a list, so this contract holds at most five mail
    ''' locations.
    ''' </summary>
    ReadOnly Property Location1() As String
    ReadOnly Property Location2() As String
    ReadOnly Property Location3() As String
    ReadOnly Property Location4() As String
    ReadOnly Property Location5() As String

    ''' <summary>
    ''' Sets all five locations in one call; the properties above are read-only.
    ''' </summary>
    Sub SetConfig(ByVal Autodetect As Boolean, ByVal Location1 As String, ByVal Location2 As String, ByVal Location3 As String, ByVal Location4 As String, ByVal Location5 As String)

End Interface
