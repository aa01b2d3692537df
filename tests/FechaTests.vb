Imports Xunit

Public Class FechaTests
    <Fact>
    Public Sub DerivedControlKeepsDate()
        Dim control As New ejemplo.fechaSimple()
        For Each fecha In {#2026-12-16 09:30#, #2027-03-04 05:06#}
            control.FechaSeleccionada = fecha
            Assert.Equal(fecha, control.FechaSeleccionada)
        Next
    End Sub

    <Fact>
    Public Sub BaseControlReadsMinValue()
        Dim control As New samm_controles.fechaAvanzada()
        control.FechaSeleccionada = #2026-12-16#
        Assert.Equal(DateTime.MinValue, control.FechaSeleccionada)
    End Sub
End Class
