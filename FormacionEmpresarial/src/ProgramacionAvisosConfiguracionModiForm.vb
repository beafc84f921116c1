' Edits which mail account sends notices and, in the general configuration, the header and footer
' text of those mails. The ConfiguracionGeneral flag picks the mode. In general mode the account
' comes from the first row of myDataTable and is saved through ProcUpdate along with the
' configuration id, header and footer. In per-notice mode the account comes from
' IdAvisoPorMailCuenta and is saved with the notice id through up_fe_avisosPorMail_Update_Cuenta.
' After a save, IdAvisoPorMailCuenta and CuentaCorreo hold the resulting account id and a display
' label prefixed "(G)" or "(P)".
#Region "Option"
Option Explicit On
Option Strict On
#End Region

#Region "Imports"
Imports Recursos
#End Region

Public Class ProgramacionAvisosConfiguracionModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi20

#Region "Propiedades"

    Private iIdAvisoPorMail As Integer
    ''' <summary>
    ''' In per-notice mode this is both an input, the account to preselect, and an output after
    ''' saving; 0 means the notice uses the general account.
    ''' </summary>
    Private iIdAvisoPorMailCuenta As Integer
    ''' <summary>
    ''' Mode switch read by loading, layout, validation and saving, so it must be set before any of
    ''' them run.
    ''' </summary>
    Private bConfiguracionGeneral As Boolean
    ''' <summary>
    ''' Only written by GuardarDatos, as "(G) " or "(P) " plus the combo's visible text.
    ''' </summary>
    Private sCuentaCorreo As String

    Public Property IdAvisoPorMail() As Integer
        Get
            Return Me.iIdAvisoPorMail
        End Get
        Set(ByVal value As Integer)
            Me.iIdAvisoPorMail = value
        End Set
    End Property

    Public Property IdAvisoPorMailCuenta() As Integer
        Get
            Return Me.iIdAvisoPorMailCuenta
        End Get
        Set(ByVal value As Integer)
            Me.iIdAvisoPorMailCuenta = value
        End Set
    End Property

    Public Property ConfiguracionGeneral() As Boolean
        Get
            Return Me.bConfiguracionGeneral
        End Get
        Set(ByVal value As Boolean)
            Me.bConfiguracionGeneral = value
        End Set
    End Property

    Public Property CuentaCorreo() As String
        Get
            Return Me.sCuentaCorreo
        End Get
        Set(ByVal value As String)
            Me.sCuentaCorreo = value
        End Set
    End Property

#End Region

#Region "Methods"

    Public Overrides Function CargarDatos() As System.Data.DataTable

        'No se usa nada al cargar datos
        Return New System.Data.DataTable
    End Function

    Public Overrides Sub CargarControles()

        Try
            ' Set before the empty-table exit so the scroll bars apply even when there is no row
            ' to show.
            Me.uxtxtCabeceraTextoMail.TextBox.ScrollBars = ScrollBars.Both
            Me.uxtxtPieTextoMail.TextBox.ScrollBars = ScrollBars.Both

            'Si la tabla del formulario no tiene registros se sale del método
            If Not Me.myDataTable.Rows.Count > 0 Then Exit Sub

            Comun.ControlUX.PonerValor(Me.myDataTable.Rows(0).Item(Me.uxtxtCabeceraTextoMail.NombreCampo), Me.uxtxtCabeceraTextoMail)
            Comun.ControlUX.PonerValor(Me.myDataTable.Rows(0).Item(Me.uxtxtPieTextoMail.NombreCampo), Me.uxtxtPieTextoMail)

            ' A per-notice id of 0 or less leaves the combo empty, which GuardarDatos treats as
            ' falling back to the general account.
            If Me.bConfiguracionGeneral Then
                Comun.ControlUX.PonerValor(Me.myDataTable.Rows(0).Item("idAvisoPorMailCuenta"), Me.uxcboCuentaCorreo)
            Else
                If Me.iIdAvisoPorMailCuenta > 0 Then Comun.ControlUX.PonerValor(Me.iIdAvisoPorMailCuenta, Me.uxcboCuentaCorreo)
            End If

        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try

    End Sub

    Public Overrides Sub PostInicializacion()

        Try

            ' Con el depurador asociado, la configuración general muestra todos los campos
            If System.Diagnostics.Debugger.IsAttached AndAlso Me.bConfiguracionGeneral Then
                ' Keeping header and footer visible matters on save: GuardarDatos sends their
                ' edited values only when both are visible, and otherwise resends the stored
                ' texts.
                Exit Sub
            End If

            ' Es la configuracion para cuenta de correo
            Me.uxtxtCabeceraTextoMail.Visible = False
            Me.uxtxtPieTextoMail.Visible = False
            ' Reducimos el alto para eliminar los campos
            Me.Height = 300
            Me.Width = 450

        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try

    End Sub

    Public Overrides Function ValidarDatos() As Boolean

        Try
            ValidarDatos = True
            ' Only general mode requires an account; in per-notice mode an empty combo is allowed
            ' and means the general account.
            If Me.uxcboCuentaCorreo.Valor Is DBNull.Value AndAlso Me.bConfiguracionGeneral Then
                'Para que el error aparezca a la derecha del control
                Me.uxErrorProvider.SetError(Me.uxcboCuentaCorreo, "Por favor, introduzca una cuenta de correo.")
                ValidarDatos = False
                Exit Function
            Else
                ' Clears any error left by an earlier failed validation.
                Me.uxErrorProvider.SetError(Me.uxcboCuentaCorreo, String.Empty)
            End If

        Catch ex As Exception
            ValidarDatos = False
            Comun.ControlErrores.Log(ex, Me)
        End Try

    End Function

    Public Overrides Sub GuardarDatos(ByRef enlaces As Comun.Datos.GestorEnlaces)

        Dim gParametros As New Comun.Datos.GestorParametros

        Try

            ' Added first in both modes, so in per-notice mode it keeps the empty value even after
            ' the combo is reset below.
            gParametros.Add("@IdAvisoPorMailCuenta", Me.uxcboCuentaCorreo.Valor)

            If Me.bConfiguracionGeneral Then
                gParametros.Add("@IdAvisoPorMailConfiguracion", Me.Id)
                ' ValidarDatos rejects an empty combo in this mode, so the value converts to an
                ' account id here.
                Me.iIdAvisoPorMailCuenta = CInt(Me.uxcboCuentaCorreo.Valor)
                Me.sCuentaCorreo = "(G) " + Me.uxcboCuentaCorreo.ComboBox.Text
                ' The text boxes are hidden outside the debugger, so normally the texts already in
                ' the first row are resent unchanged, as strings.
                If Me.uxtxtCabeceraTextoMail.Visible AndAlso Me.uxtxtPieTextoMail.Visible Then
                    gParametros.Add("@CabeceraTextoMail", Me.uxtxtCabeceraTextoMail.Valor)
                    gParametros.Add("@PieTextoMail", Me.uxtxtPieTextoMail.Valor)
                Else
                    gParametros.Add("@CabeceraTextoMail", Me.myDataTable.Rows(0).Item(Me.uxtxtCabeceraTextoMail.NombreCampo).ToString())
                    gParametros.Add("@PieTextoMail", Me.myDataTable.Rows(0).Item(Me.uxtxtPieTextoMail.NombreCampo).ToString())
                End If
                Comun.Datos.Execute(Me.ProcUpdate, gParametros)
            Else
                gParametros.Add("@IdAvisoPorMail", Me.iIdAvisoPorMail)
                ' Both Nothing and DBNull count as no account picked.
                If Not (Me.uxcboCuentaCorreo.Valor Is Nothing Or Me.uxcboCuentaCorreo.Valor Is DBNull.Value) Then
                    Me.iIdAvisoPorMailCuenta = CInt(Me.uxcboCuentaCorreo.Valor)
                    Me.sCuentaCorreo = "(P) " + Me.uxcboCuentaCorreo.ComboBox.Text
                Else
                    ' No account is picked for this notice, so the combo falls back to the general
                    ' account from the loaded row, and the "(G)" prefix reports that. The
                    ' @IdAvisoPorMailCuenta parameter was added before this reset and keeps the
                    ' empty value, and the notice's own account id stays 0.
                    Comun.ControlUX.PonerValor(Me.myDataTable.Rows(0).Item("idAvisoPorMailCuenta"), Me.uxcboCuentaCorreo)
                    Me.iIdAvisoPorMailCuenta = 0
                    Me.sCuentaCorreo = "(G) " + Me.uxcboCuentaCorreo.ComboBox.Text
                End If
                ' Per-notice saves use this fixed procedure keyed by the notice id, not
                ' ProcUpdate.
                Comun.Datos.Execute("up_fe_avisosPorMail_Update_Cuenta", gParametros)
            End If


        Catch ex As Exception
            ' Guardar registra el error y deja el formulario abierto
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Nothing besides GuardarDatos needs saving for this form.
    ''' </summary>
    Public Overrides Sub GuardarOtrosDatos()

    End Sub

#End Region

    ''' <summary>
    ''' Shows the SMTP server of the selected account, or clears the label when the combo has no
    ''' value.
    ''' </summary>
    Private Sub uxcboCuentaCorreo_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxcboCuentaCorreo.SelectedValueChanged

        Try

            If Me.uxcboCuentaCorreo.Valor Is Nothing Or Me.uxcboCuentaCorreo.Valor Is DBNull.Value Then
                Me.uxlblServidorSMTP.Text = ""
                Exit Sub
            End If

            ' Looks up the account by id and reads the first returned row; a null server is shown
            ' as an empty string.
            Me.uxlblServidorSMTP.Text = Comun.Datos.IsNullOrNothing(Comun.Datos.Select("up_avisosPorMailCuentas_Select", "@idAvisoPorMailCuenta", Me.uxcboCuentaCorreo.Valor).Rows(0).Item("servidorSMTP"), "").ToString()

        Catch ex As Exception
            Comun.ControlErrores.Log(ex, Me)
        End Try

    End Sub

End Class
