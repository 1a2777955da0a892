' Adds the fonts given as "FontName Size SrNo" triples to a Database1DataSet and writes it as XML.
Module Program
    Sub Main(args As String())
        Dim ds As New Database1DataSet()
        For i = 0 To args.Length - 3 Step 3
            ds.Fonts.AddFontsRow(args(i), Decimal.Parse(args(i + 1), Globalization.CultureInfo.InvariantCulture), Decimal.Parse(args(i + 2), Globalization.CultureInfo.InvariantCulture))
        Next
        ds.WriteXml(Console.Out)
    End Sub
End Module
