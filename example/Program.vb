' ************************************************************************************************
' Header
' Name: Program.vb
' Namespace: NorleVio.Hex
' System: HESS
' Version: 1.0 (23/12/2026)
' Status: In production
' Description:
' This example does a caller's part: it implements iDiskSpaceMail and prints the locations it keeps
' ************************************************************************************************
Public Class MailStores
    Implements iDiskSpaceMail

    ''' <summary>
    ''' Each Location is an auto-implemented read-only property, and SetConfig writes its hidden
    ''' backing field (_Location1 to _Location5).
    ''' </summary>
    Public ReadOnly Property Location1() As String Implements iDiskSpaceMail.Location1
    Public ReadOnly Property Location2() As String Implements iDiskSpaceMail.Location2
    Public ReadOnly Property Location3() As String Implements iDiskSpaceMail.Location3
    Public ReadOnly Property Location4() As String Implements iDiskSpaceMail.Location4
    Public ReadOnly Property Location5() As String Implements iDiskSpaceMail.Location5

    ''' <summary>
    ''' Autodetect is not read here, and each location is stored as given.
    ''' </summary>
    Public Sub SetConfig(ByVal Autodetect As Boolean, ByVal Location1 As String, ByVal Location2 As String, ByVal Location3 As String, ByVal Location4 As String, ByVal Location5 As String) Implements iDiskSpaceMail.SetConfig
        _Location1 = Location1
        _Location2 = Location2
        _Location3 = Location3
        _Location4 = Location4
        _Location5 = Location5
    End Sub

End Class

Module Program

    Sub Main(ByVal Args As String())
        Dim Mail As iDiskSpaceMail = New MailStores()
        ' Args becomes exactly five elements long, so with two arguments Args(2) to Args(4) are
        ' Nothing, and any arguments past the fifth are dropped.
        ReDim Preserve Args(4)
        Mail.SetConfig(False, Args(0), Args(1), Args(2), Args(3), Args(4))
        ' Locations print in order 1 to 5, and a Nothing location prints as an empty line.
        For Each Location In {Mail.Location1, Mail.Location2, Mail.Location3, Mail.Location4, Mail.Location5}
            Console.WriteLine(Location)
        Next
    End Sub

End Module
