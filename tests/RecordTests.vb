''' <summary>
''' Checks how Json.NET fills several record classes from JSON text: property names match whatever
''' their case, a missing number stays zero, date fields keep their text, and decimal values read
''' back exactly. Each test reads one literal string and checks fields on the result, and no state
''' is shared between tests.
''' </summary>
Public Class RecordTests
    <Fact>
    Public Sub ProductNamesMatchWhateverTheirCase()
        ' Json.NET matches "codprod" and "PRECIO1" to CodProd and Precio1 regardless of case.
        Dim p = JsonConvert.DeserializeObject(Of SaprodDetails)("{""codprod"":""P1"",""PRECIO1"":12.5}")
        Assert.Equal("P1", p.CodProd)
        Assert.Equal(12.5D, p.Precio1)
    End Sub

    <Fact>
    Public Sub CategoryWithoutParentHasInsPadreZero()
        Dim c = JsonConvert.DeserializeObject(Of SainstaDetails)("{""CodInst"":5,""Descrip"":""Bebidas""}")
        Assert.Equal(5, c.CodInst)
        ' InsPadre is absent from the JSON, so it keeps its default of zero.
        Assert.Equal(0, c.InsPadre)
    End Sub

    <Fact>
    Public Sub OfferDatesKeepTheTextGiven()
        Dim o = JsonConvert.DeserializeObject(Of SaoferDetails)("{""NumeroD"":""OF1"",""FechaE"":""2026-01-05T00:00:00"",""FechaV"":""31/01/2026""}")
        Assert.Equal("2026-01-05T00:00:00", o.FechaE)
        ' "31/01/2026" is not ISO form, so an equal result shows the text is kept as given.
        Assert.Equal("31/01/2026", o.FechaV)
    End Sub

    <Fact>
    Public Sub OfferItemReadsItsOfferKeys()
        Dim i = JsonConvert.DeserializeObject(Of SaiteoDetails)("{""NumeroD"":""OF1"",""TipoOfe"":2,""Monto"":9.99}")
        Assert.Equal("OF1", i.NumeroD)
        Assert.Equal(2, i.TipoOfe)
        Assert.Equal(9.99D, i.Monto)
    End Sub

    <Fact>
    Public Sub PriceFactorIsRead()
        Assert.Equal(1.5D, JsonConvert.DeserializeObject(Of SaconfDetails)("{""factor"":1.5}").factor)
    End Sub
End Class
