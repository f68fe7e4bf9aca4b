' ************************************************************************************************
' Header
' Name: iDiskSpace.vb
' Namespace: NorleVio.Hex
' System: HESS
' Version: 1.0 (21/6/2004)
' Status: In production
' Description:
' This Interface is the base that every disk space Interface inherits
' ************************************************************************************************
Public Interface iDiskSpace
End Interface
