''' <summary>
''' Builds a typed dataset with two rows, finds the first by its Id, clears its Imp2 value, removes
''' the second row and writes what remains to the console as XML.
''' </summary>
Module Program

    Sub Main()
        Dim ds As New MutualesLiquidacionDataSet()
        Dim liquidaciones = ds.MutualesLiquidacion
        Dim primera = liquidaciones.AddMutualesLiquidacionRow(Guid.NewGuid(), 12, Guid.NewGuid(), Date.Today, 1500.75F, 100, 50, 25, 10, 5, Date.Now, Guid.NewGuid(), Date.Now, Guid.NewGuid())
        Dim segunda = liquidaciones.AddMutualesLiquidacionRow(Guid.NewGuid(), 34, Guid.NewGuid(), Date.Today, 820.5F, 80, 40, 20, 8, 4, Date.Now, Guid.NewGuid(), Date.Now, Guid.NewGuid())

        Dim encontrada = liquidaciones.FindById(primera.Id)
        Console.WriteLine("MutualId: " & encontrada.MutualId & ", Importe: " & encontrada.Importe)
        ' Once Imp2 is null, only IsImp2Null can report it, because reading Imp2 directly would
        ' throw.
        encontrada.SetImp2Null()
        Console.WriteLine("IsImp2Null: " & encontrada.IsImp2Null())

        liquidaciones.RemoveMutualesLiquidacionRow(segunda)
        ds.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub

End Module
