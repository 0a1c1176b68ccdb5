''' <summary>
''' Pins down the default values of the storage parameter and result types, including which fields
''' start as Nothing and which as empty strings.
''' </summary>
Public Class StorageParameterTests
    <Fact>
    Public Sub AddParameterTakesKeysDirectlyWithDefaults()
        Dim add As New R_AddParameter
        add.BusinessKeyParameter.CCOMPANY_ID = "C01"
        Assert.Equal("C01", add.BusinessKeyParameter.CCOMPANY_ID)
        ' Only the data type starts as Nothing; the key slots start empty.
        Assert.Null(add.BusinessKeyParameter.CDATA_TYPE)
        Assert.Equal("", add.BusinessKeyParameter.CKEY01)
        Assert.Equal("", add.BusinessKeyParameter.CKEY10)
        Assert.Equal(R_EStorageType.OnPremise, add.StorageType)
        Assert.Equal(R_EProviderForCloudStorage.azure, add.ProviderCloudStorage)
    End Sub

    <Fact>
    Public Sub UpdateParameterSaveAsIsOptionalAndSaveModeReadsAdd()
        Dim update As New R_UpdateParameter
        Assert.Null(update.OptionalSaveAs)
        ' Left unassigned, so mode holds the enum's zero value, and the check shows that Add is
        ' that member.
        Dim mode As R_ESaveMode
        Assert.Equal(R_ESaveMode.Add, mode)
    End Sub

    <Fact>
    Public Sub StorageResultKey01StaysNothingOtherSlotsEmpty()
        Dim result As New R_StorageResult
        ' Unlike the add parameter's keys, the first result key starts as Nothing.
        Assert.Null(result.CKEY01)
        Assert.Equal("", result.CKEY02)
        Assert.Equal("", result.CKEY10)
    End Sub
End Class
