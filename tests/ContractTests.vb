' ************************************************************************************************
' Header
' Name: ContractTests.vb
' Namespace: NorleVio.Hex
' System: HESS
' Version: 1.0 (23/12/2026)
' Status: In production
' Description:
' These tests fail when one of the disk space contracts loses its base, a property or its SetConfig
' ************************************************************************************************
Public Class ContractTests

    <Theory>
    <InlineData(GetType(iDiskSpaceDatabase), "ServerHost ServerPort AuthName AuthPassword", "AutoDetect:Boolean ServerHost:String ServerPort:String AuthName:String AuthPassword:String")>
    <InlineData(GetType(iDiskSpaceDatabaseFile), "", "")>
    <InlineData(GetType(iDiskSpaceMail), "Location1 Location2 Location3 Location4 Location5", "Autodetect:Boolean Location1:String Location2:String Location3:String Location4:String Location5:String")>
    Public Sub ContractKeepsItsShape(ByVal Contract As Type, ByVal Properties As String, ByVal Parameters As String)
        Assert.Contains(GetType(iDiskSpace), Contract.GetInterfaces())
        Assert.Equal(Properties, String.Join(" ", Contract.GetProperties().Select(Function(P) P.Name)))
        Assert.All(Contract.GetProperties(), Sub(P) Assert.True(Not P.CanWrite AndAlso P.PropertyType Is GetType(String), P.Name))
        Assert.Equal(Parameters, String.Join(" ", Contract.GetMethod("SetConfig").GetParameters().Select(Function(A) A.Name & ":" & A.ParameterType.Name)))
    End Sub

End Class
