''' <summary>
''' Exercises the typed ChequesTercerosDataSet: one fully filled cheque and one with only four
''' columns set, lookup by Id, printing each row, and an XML round trip into a fresh instance.
''' </summary>
Module Program

    Sub Main()
        Dim ds As New ChequesTercerosDataSet()
        Dim cheques = ds.ChequesTerceros

        Dim fecha = #12/14/2026#
        cheques.AddChequesTercerosRow(Guid.NewGuid(), Guid.NewGuid(), 7, "00012345", fecha, fecha.AddDays(30), 15250.5F,
            1, 1, Guid.NewGuid(), fecha, "R-0001-00000045", 1, 1, Guid.NewGuid(), Date.Now, Guid.NewGuid(), 1, Date.Now, Guid.NewGuid(), 1)

        ' The new row is detached until the next line adds it, and only four of its columns are
        ' set.
        Dim second = cheques.NewChequesTercerosRow()
        second.Id = Guid.NewGuid()
        second.CajaMovimientoId = Guid.NewGuid()
        second.BancoId = 285
        second.NroCheque = "00067890"
        cheques.AddChequesTercerosRow(second)

        Console.WriteLine("Found by Id: cheque " & cheques.FindById(second.Id).NroCheque)
        For Each cheque As ChequesTercerosDataSet.ChequesTercerosRow In cheques
            ' Reading Importe while it holds DBNull throws StrongTypingException, so the null
            ' check must come first; an amount such as 15250.5 prints as 15250.50.
            If cheque.IsImporteNull() Then
                Console.WriteLine("Cheque " & cheque.NroCheque & ", bank " & cheque.BancoId & ": no amount")
            Else
                Console.WriteLine("Cheque " & cheque.NroCheque & ", bank " & cheque.BancoId & ": " & cheque.Importe.ToString("0.00"))
            End If
        Next

        Dim writer As New StringWriter()
        ' WriteSchema puts the schema in the XML, which lets ReadXml rebuild the rows in the empty
        ' instance.
        ds.WriteXml(writer, XmlWriteMode.WriteSchema)
        Dim read As New ChequesTercerosDataSet()
        read.ReadXml(New StringReader(writer.ToString()))
        Console.WriteLine("Cheques read back from XML: " & read.ChequesTerceros.Count)
    End Sub

End Module
