''' <summary>
''' Run against the stand-in cash-desk service serving data/bitacora.xml (see run.sh).
''' </summary>
Public Class ReportesTests

    <Fact>
    Public Sub GetReporte_DevuelveSoloLasFilasDelRangoConCadaCampo()
        Dim reportes = New Reporte().getReporte().ToList()

        Assert.Equal(2, reportes.Count)
        Dim primero = reportes(0)
        Assert.Equal("T01", primero.Cod_cajero)
        Assert.Equal("I", primero.Tipo_mov)
        Assert.Equal(New Date(2012, 8, 2), primero.Fecha)
        Assert.Equal("PRIMER DIA", primero.Nombre)
        Assert.Equal("08:00:01", primero.Hora)
        Assert.Equal(1500.25, primero.Mtoefeso)
        Assert.Equal(New Date(2012, 8, 3), primero.Fechaact)
        ' Checks the order of the rows as well as their names.
        Assert.Equal({"PRIMER DIA", "ULTIMO DIA"}, reportes.Select(Function(r) r.Nombre))
        Assert.All(reportes, Sub(r) Assert.Equal(2, r.NumReg))
    End Sub

    <Fact>
    Public Sub Form1_MuestraUnaFilaPorMovimientoDelRango()
        Using formulario As New Form1
            ' Show raises the viewer's OnLoad, which fills the grid right away when AutoRender is
            ' on, so the rows are there before the asserts run.
            formulario.Show()
            Dim grilla = formulario.UltraReportViewer1.Controls.OfType(Of DataGridView)().Single()

            ' The grid disallows user-added rows, so Rows.Count counts data rows only, with no
            ' trailing blank row.
            Assert.Equal(2, grilla.Rows.Count)
            ' Cells are looked up by column names, which the viewer takes from the property names
            ' of the definition's Field elements.
            Assert.Equal("T02", grilla.Rows(1).Cells("Cod_cajero").Value)
            Assert.Equal("ULTIMO DIA", grilla.Rows(1).Cells("Nombre").Value)
            Assert.Equal(New Date(2012, 10, 16), grilla.Rows(1).Cells("Fecha").Value)
            Assert.Equal(75.0, grilla.Rows(1).Cells("Mtoefeso").Value)
            Assert.Equal(New Date(2012, 10, 18), grilla.Rows(1).Cells("Fechaact").Value)
        End Using
    End Sub

    <Fact>
    Public Sub AbrirConexionFPRO2_UnaSegundaLlamadaLaDejaAbierta()
        Dim bd As New BaseDatos
        bd.abrirconexionFPRO2()
        ' A second call on an already open connection must leave it open, both on a BaseDatos
        ' instance and on DataBase.
        bd.abrirconexionFPRO2()
        Assert.Equal(ConnectionState.Open, bd.var_conexionFPRO2.State)

        DataBase.abrirconexionFPRO2()
        DataBase.abrirconexionFPRO2()
        Assert.Equal(ConnectionState.Open, DataBase.var_conexionFPRO2.State)
    End Sub
End Class
