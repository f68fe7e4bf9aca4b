' ************************************************************************************************
' Header
' Name: iDiskSpaceDatabase.vb
' Namespace: NorleVio.Hex
' System: HESS
' Version: 1.0 (21/6/2004)
' Status: In production
' Description:
' This Interface can read info from the disk with a SQL database service on it
' ************************************************************************************************
Imports System.Data.SqlClient

Public Interface iDiskSpaceDatabase
    Inherits iDiskSpace

    ''' <summary>
    ''' Port is typed as a String, so this contract puts no numeric range on it.
    ''' </summary>
    ReadOnly Property ServerHost() As String
    ReadOnly Property ServerPort() As String
    ReadOnly Property AuthName() As String
    ReadOnly Property AuthPassword() As String

    ''' <summary>
    ''' The properties above are read-only, so this is the contract's only way to supply them.
    ''' </summary>
    Sub SetConfig(ByVal AutoDetect As Boolean, ByVal ServerHost As String, ByVal ServerPort As String, ByVal AuthName As String, ByVal AuthPassword As String)

End Interface
