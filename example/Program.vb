''' <summary>
''' Builds a typed dataset holding two cash-box balance rows and finds one by its three-part key. It
''' prints that row's amounts, empties its cheque amount through the typed null setter, then writes
''' the whole dataset as XML to the console.
''' </summary>
Module Program
    Sub Main()
        Dim saldos As New s00CajasSaldoDataSet()
        saldos.s00CajasSaldo.Adds00CajasSaldoRow(1, "ANA", 10, 100.5F, 20.25F, 5, 1.5F, 2, "LUIS", New Date(2026, 12, 1))
        saldos.s00CajasSaldo.Adds00CajasSaldoRow(2, "BEA", 11, 300, 0, 0, 0, 2, "LUIS", New Date(2026, 12, 1))

        Dim caja = saldos.s00CajasSaldo.FindByCjLugarCjOperCjSuc(1, "ANA", 10)
        Console.WriteLine("Caja 1/ANA/10: efectivo {0}, cheques {1}, bonos {2}, cambio {3}", caja.fpEfc, caja.fpChq, caja.fpnBono, caja.nCambio)

        caja.SetfpChqNull()
        Console.WriteLine("Cheques vacíos: {0}", caja.IsfpChqNull())

        saldos.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub
End Module
