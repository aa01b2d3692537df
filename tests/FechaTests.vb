Imports Xunit

Public Class FechaTests
    <Fact>
    Public Sub DerivedControlKeepsDate()
        ' The subclass's field-backed hooks should return exactly the date written.
        Dim control As New ejemplo.fechaSimple()
        control.FechaSeleccionada = #2026-12-16 09:30#
        Assert.Equal(#2026-12-16 09:30#, control.FechaSeleccionada)
    End Sub

    <Fact>
    Public Sub BaseControlReadsMinValue()
        ' Without these overridden hooks, the base type is expected to drop the written date and
        ' read back DateTime.MinValue.
        Dim control As New samm_controles.fechaAvanzada()
        control.FechaSeleccionada = #2026-12-16#
        Assert.Equal(DateTime.MinValue, control.FechaSeleccionada)
    End Sub
End Class
