''' <summary>
''' The data-layer rules that the slips rest on, against the database with the example's sample
''' data (examples/PrintSlip/sample.sql).
''' </summary>
Public Class DataLayerTests

    <Fact>
    Public Sub PrecisionPatternHasThatManyDecimals()
        Assert.Equal("0", Helper.GetPrecision4FormatFnc(0))
        Assert.Equal("0.00", Helper.GetPrecision4FormatFnc(2))
    End Sub

    <Fact>
    Public Sub OptionValueIsEmptyWhereNotSet()
        Using con = Helper.GetConnection()
            con.Open()
            Assert.Equal("GOODS RECEIPT NOTE", Helper.GetOptionValue4ParamKey("InvoicePrintHeaderMessage1", 1, con, Nothing))
            Assert.Equal("", Helper.GetOptionValue4ParamKey("InvoicePrintHeaderMessage1", 2, con, Nothing))
        End Using
    End Sub

    <Fact>
    Public Sub StoredProceduresGiveEveryAttributeOrNoElement()
        Dim store As String = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", 2)
        Assert.Contains("<StoreDetails><Store StoreName=""Lake Road Depot"" StoreBrandName="""" StoreBrandName1="""" Address1=""4 Lake Rd"" " &
                        "Address2="""" Address3="""" City=""0"" CityName="""" Pincode="""" LandLine="""" TINNumber=""""/></StoreDetails>", store)

        Dim unknownStore As String = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", 3)
        Assert.DoesNotContain("<StoreDetails>", unknownStore)
        Assert.Contains("Unknown store code 3", unknownStore)
        Dim unknownSupplier As String = Helper.GetResult4StoredProcedure("ssp_GetSupplierDetails4PrintOut", "S999")
        Assert.DoesNotContain("<SupplierDetails>", unknownSupplier)
        Assert.Contains("Unknown supplier code S999", unknownSupplier)
    End Sub

    <Fact>
    Public Sub FilterThatSelectsNoRowThrows()
        Using con = Helper.GetConnection()
            con.Open()
            Assert.Equal(2, New Store("StoreCode=1", con).Precision)
            Assert.Throws(Of DataException)(Function() New Store("StoreCode=3", con))
            Assert.Throws(Of DataException)(Function() New PRRequestHeader("ReturnStoreCode=2 And ReturnNumber=9", con))
            Assert.Throws(Of DataException)(Function() New PRPlanMaster("PRPlanCode=2", con))
        End Using
    End Sub

End Class
