''' <summary>
''' Keeps the selected date in a private field through the base class's overridable read and write
''' hooks; Main parses a command-line argument into it and prints it back.
''' </summary>
Public Class fechaSimple
    Inherits samm_controles.fechaAvanzada

    Private m_dat_fecha As DateTime

    Protected Overrides Function f_dat_retornarFecha() As DateTime
        Return m_dat_fecha
    End Function

    Protected Overrides Sub s_establecerFecha(ByVal p_dat_fecha As DateTime)
        m_dat_fecha = p_dat_fecha
    End Sub
End Class

Module Ejemplo
    Sub Main(ByVal args() As String)
        Dim control As New fechaSimple()
        ' Throws if no argument is given or the argument is not a parsable date.
        control.FechaSeleccionada = DateTime.Parse(args(0))
        Console.WriteLine(control.FechaSeleccionada)
    End Sub
End Module
