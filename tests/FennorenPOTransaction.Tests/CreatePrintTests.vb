Imports Xunit

Public Class CreatePrintTests

    <Fact()>
    Public Sub PrintsTheWholeOrder()
        Clear(9101)
        AddStore(9101, "shop@example.in", "044-24330000", "9840012345", "33AAACF1234A1Z5")
        AddSupplier(9101, 7, "Coimbatore")
        AddOrder(9101, 42, False, True)

        Dim lines = Print(9101, 42)

        Assert.Contains("Po Number | : | PO42", lines)
        Assert.Contains("Date  | : | 01-Dec-26", lines)
        Assert.Contains("Fennoren Stores", lines)
        For Each address In {"Fennoren Stores.", "12 Anna SalaiTeynampet", "Near Metro, Chennai, 600018.", "GSTIN : 33AAACF1234A1Z5",
                             "12 Anna Salai,", "Teynampet,", "Near Metro, Chennai-600018.", "Tele:044-24330000,Ph:9840012345"}
            Assert.Contains(address, lines)
        Next
        Assert.Contains(" e-mail: shop@example.in,Tele:044-24330000,Ph:9840012345,GSTIN:33AAACF1234A1Z5", lines)
        For Each address In {"Weltetra Garments,", "4 Mill Road,", "Peelamedu,", "Phase II,", "Tele:0422-2570000,Ph:9443012345", "GSTIN :33AABCW9876B1Z2"}
            Assert.Contains(address, lines)
        Next
        Dim products = Array.IndexOf(lines, "S.No | Product | EAN Code | HSNCode | Size | Colour | Qty | UnitPrice | GrossAmt | TaxDesc | TaxAmt | TotalAmt")
        Assert.Equal({"1 | Cotton Shirt | 8901234500011 | 6205 | M | Blue | 10 | 250.00 | 2500.00 | GST 5% | 125.00 | 2625.00",
                      "2 | Denim Jeans | 8901234500028 | 6203 | 32 | Black | 5 | 250.00 | 1250.00 | GST 12% | 150.00 | 1400.00",
                      "3 | Cotton Socks | 8901234500035 | 6115 | Free | White | 3 | 133.33 | 400.00 | GST 5% | 48.00 | 448.00",
                      " |  |  |  |  |  | 18 |  | 4150.00 |  | 323.00 | 4473.00"}, lines.Skip(products + 1).Take(4))
        Dim taxes = Array.IndexOf(lines, "TaxDescription | TaxableValue | TaxAmt | TotalAmt")
        Assert.Equal({"GST 5% | 2900.00 | 173.00 | 3073.00", "GST 12% | 1250.00 | 150.00 | 1400.00", "Total | 4150.00 | 323.00 | 4473.00"},
                     lines.Skip(taxes + 1).Take(3))
    End Sub

    <Fact()>
    Public Sub StorePrecisionSetsTheDecimalsOfEveryAmount()
        Clear(9110)
        AddStore(9110, "", "", "", "", 0)
        AddSupplier(9110, 7, "Coimbatore")
        AddOrder(9110, 42, False, True)

        Dim lines = Print(9110, 42)

        Assert.Contains("3 | Cotton Socks | 8901234500035 | 6115 | Free | White | 3 | 133 | 400 | GST 5% | 48 | 448", lines)
        Assert.Contains("GST 5% | 2900 | 173 | 3073", lines)
        Assert.Contains("Total | 4150 | 323 | 4473", lines)
    End Sub

    <Fact()>
    Public Sub StoreContactLinePutsCommasOnlyBetweenParts()
        Clear(9102)
        AddStore(9102, "shop@example.in", "", "9840012345", "")
        AddSupplier(9102, 7, "Coimbatore")
        AddOrder(9102, 42, False, True)
        Assert.Contains(" e-mail: shop@example.in,Ph:9840012345", Print(9102, 42))

        Clear(9103)
        AddStore(9103, "", "", "9840012345", "33AAACF1234A1Z5")
        AddSupplier(9103, 7, "Coimbatore")
        AddOrder(9103, 42, False, True)
        Assert.Contains("Ph:9840012345,GSTIN:33AAACF1234A1Z5", Print(9103, 42))
    End Sub

    <Fact()>
    Public Sub SupplierCityLineComesFromTheSupplier()
        Clear(9108)
        AddStore(9108, "", "", "", "")
        AddSupplier(9108, 7, "Coimbatore")
        AddOrder(9108, 42, False, True)
        Dim lines = Print(9108, 42)
        Assert.Contains("Coimbatore - 641004", lines)
        Assert.DoesNotContain("Chennai - 600018", lines)

        Clear(9109)
        AddStore(9109, "", "", "", "")
        AddSupplier(9109, 0, "Coimbatore")
        AddOrder(9109, 42, False, True)
        Assert.Contains("641004", Print(9109, 42))
    End Sub

    <Fact()>
    Public Sub MissingRowsStopThePrint()
        Clear(9104)
        AddStore(9104, "", "", "", "")
        AddSupplier(9104, 7, "Coimbatore")
        AddOrder(9104, 2, False, False)
        Assert.Equal("Invalid Header: No Record Found", Assert.Throws(Of ApplicationException)(Function() Print(9104, 1)).Message)
        Assert.Equal("Invalid Detail: No Record Found", Assert.Throws(Of ApplicationException)(Function() Print(9104, 2)).Message)

        Clear(9105)
        AddSupplier(9105, 7, "Coimbatore")
        AddOrder(9105, 1, False, True)
        Assert.EndsWith("-ssp_GetStoreDetails4PrintOut", Assert.Throws(Of ApplicationException)(Function() Print(9105, 1)).Message)

        Clear(9106)
        AddStore(9106, "", "", "", "")
        AddOrder(9106, 1, False, True)
        Assert.EndsWith("-ssp_GetSupplierDetails4PrintOut", Assert.Throws(Of ApplicationException)(Function() Print(9106, 1)).Message)
    End Sub

    <Fact()>
    Public Sub IsPendingChoosesBetweenPendingAndApprovedOrder()
        Clear(9107)
        AddStore(9107, "", "", "", "")
        AddSupplier(9107, 7, "Coimbatore")
        AddOrder(9107, 42, False, True)
        AddOrder(9107, 42, True, True, 5000)

        Assert.Contains("Total | 4150.00 | 323.00 | 4473.00", Print(9107, 42, False))
        Assert.Contains("Total | 4150.00 | 323.00 | 5000.00", Print(9107, 42, True))
    End Sub

End Class
