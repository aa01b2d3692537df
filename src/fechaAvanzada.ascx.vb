''' <summary>
''' Web user control whose date property reads and writes through two protected overridable methods,
''' so subclasses supply the real storage; every other member here returns an empty string or
''' discards what it is given.
''' </summary>
Public Class fechaAvanzada
    Inherits System.Web.UI.UserControl

    Public Property FechaSeleccionada() As DateTime
        Get
            Return f_dat_retornarFecha()
        End Get
        Set(value As DateTime)
            s_establecerFecha(value)
        End Set
    End Property

    Public Overridable Property a_str_prefijo() As String
        Get
            Return ""
        End Get
        Set(value As String)

        End Set
    End Property

    Public Overridable ReadOnly Property ClientIDFecha() As String
        Get
            Return ""
        End Get
    End Property

    Public Overridable ReadOnly Property ClientIDHora() As String
        Get
            Return ""
        End Get
    End Property


    Protected Overridable Function f_dat_retornarFecha() As DateTime
        ' Nothing becomes the DateTime default (midnight, 1 January of year 1), so the getter
        ' never yields null.
        Return Nothing
    End Function

    ''' <summary>
    ''' The base version ignores its argument, so FechaSeleccionada keeps reading the default until
    ''' a subclass overrides both methods.
    ''' </summary>
    Protected Overridable Sub s_establecerFecha(ByVal p_dat_fecha As DateTime)
    End Sub

    Public Overridable Property onTxtHoraChange As String
        Get
            Return ""
        End Get
        Set(value As String)

        End Set
    End Property
End Class
