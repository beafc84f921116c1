<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InformeBonificacionDatosForm
    Inherits Recursos.Comun.ControlUX.GalvaraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.uxgbxMovimientoCredito = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.uxtxtMesAplicacion = New Recursos.LabelText
        Me.uxtxtMesPresentacion = New Recursos.LabelText
        Me.uxtxtImporteBonificable = New Recursos.LabelText
        Me.uxgbxEstadoActualCredito = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.uxtxtCreditoConsumido = New Recursos.LabelText
        Me.uxtxtAportaciónPrivadaExigida = New Recursos.LabelText
        Me.uxtxtCreditoAsignado = New Recursos.LabelText
        Me.uxtxtAportacionPrivadaRealizada = New Recursos.LabelText
        Me.uxbtnVisualizar = New System.Windows.Forms.Button
        Me.uxpckFechaComunicacionEmpresa = New Recursos.LabelDate
        Me.uxpckMesBonificacion = New Recursos.LabelDate
        Me.uxgrpCursosBonificados = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.uxtxtBonificacion = New Recursos.LabelText
        Me.uxtxtAportacionPrivada = New Recursos.LabelText
        Me.uxtxtCosteSalarial = New Recursos.LabelText
        Me.uxgbxMovimientoCredito.SuspendLayout()
        Me.uxgbxEstadoActualCredito.SuspendLayout()
        Me.uxgrpCursosBonificados.SuspendLayout()
        Me.SuspendLayout()
        '
        'uxgbxMovimientoCredito
        '
        Me.uxgbxMovimientoCredito.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgbxMovimientoCredito.Controls.Add(Me.Label1)
        Me.uxgbxMovimientoCredito.Controls.Add(Me.uxtxtMesAplicacion)
        Me.uxgbxMovimientoCredito.Controls.Add(Me.uxtxtMesPresentacion)
        Me.uxgbxMovimientoCredito.Controls.Add(Me.uxtxtImporteBonificable)
        Me.uxgbxMovimientoCredito.Location = New System.Drawing.Point(12, 36)
        Me.uxgbxMovimientoCredito.Name = "uxgbxMovimientoCredito"
        Me.uxgbxMovimientoCredito.Size = New System.Drawing.Size(445, 99)
        Me.uxgbxMovimientoCredito.TabIndex = 1
        Me.uxgbxMovimientoCredito.TabStop = False
        Me.uxgbxMovimientoCredito.Text = "Movimiento de crédito – meses e importes"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(420, 69)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "€"
        '
        'uxtxtMesAplicacion
        '
        Me.uxtxtMesAplicacion.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtMesAplicacion.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtMesAplicacion.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtMesAplicacion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtMesAplicacion.Estilo = Recursos.LabelBase.EstiloControl.TextoLibre
        Me.uxtxtMesAplicacion.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtMesAplicacion.Formato = Nothing
        Me.uxtxtMesAplicacion.Label.AutoSize = True
        Me.uxtxtMesAplicacion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtMesAplicacion.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtMesAplicacion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtMesAplicacion.Label.Name = "uxlblEtiqueta"
        Me.uxtxtMesAplicacion.Label.Size = New System.Drawing.Size(133, 13)
        Me.uxtxtMesAplicacion.Label.TabIndex = 0
        Me.uxtxtMesAplicacion.Label.Text = "Mes de aplicación del TC1"
        Me.uxtxtMesAplicacion.Location = New System.Drawing.Point(11, 16)
        Me.uxtxtMesAplicacion.MargenPanelControles = 100
        Me.uxtxtMesAplicacion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtMesAplicacion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtMesAplicacion.Name = "uxtxtMesAplicacion"
        Me.uxtxtMesAplicacion.NombreCampo = Nothing
        Me.uxtxtMesAplicacion.NombreParametro = Nothing
        Me.uxtxtMesAplicacion.Size = New System.Drawing.Size(406, 24)
        Me.uxtxtMesAplicacion.TabIndex = 0
        Me.uxtxtMesAplicacion.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtMesAplicacion.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.TextoLibre
        '
        'uxtxtMesPresentacion
        '
        Me.uxtxtMesPresentacion.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtMesPresentacion.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtMesPresentacion.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtMesPresentacion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtMesPresentacion.Estilo = Recursos.LabelBase.EstiloControl.TextoLibre
        Me.uxtxtMesPresentacion.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtMesPresentacion.Formato = Nothing
        Me.uxtxtMesPresentacion.Label.AutoSize = True
        Me.uxtxtMesPresentacion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtMesPresentacion.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtMesPresentacion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtMesPresentacion.Label.Name = "uxlblEtiqueta"
        Me.uxtxtMesPresentacion.Label.Size = New System.Drawing.Size(146, 13)
        Me.uxtxtMesPresentacion.Label.TabIndex = 0
        Me.uxtxtMesPresentacion.Label.Text = "Mes de presentación del TC1"
        Me.uxtxtMesPresentacion.Location = New System.Drawing.Point(11, 40)
        Me.uxtxtMesPresentacion.MargenPanelControles = 100
        Me.uxtxtMesPresentacion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtMesPresentacion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtMesPresentacion.Name = "uxtxtMesPresentacion"
        Me.uxtxtMesPresentacion.NombreCampo = Nothing
        Me.uxtxtMesPresentacion.NombreParametro = Nothing
        Me.uxtxtMesPresentacion.Size = New System.Drawing.Size(406, 24)
        Me.uxtxtMesPresentacion.TabIndex = 1
        Me.uxtxtMesPresentacion.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxtxtMesPresentacion.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.TextoLibre
        '
        'uxtxtImporteBonificable
        '
        Me.uxtxtImporteBonificable.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtImporteBonificable.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtImporteBonificable.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtImporteBonificable.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtImporteBonificable.Estilo = Recursos.LabelBase.EstiloControl.TextoLibre
        Me.uxtxtImporteBonificable.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtImporteBonificable.Formato = Nothing
        Me.uxtxtImporteBonificable.ForzarCero = True
        Me.uxtxtImporteBonificable.Label.AutoSize = True
        Me.uxtxtImporteBonificable.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtImporteBonificable.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtImporteBonificable.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtImporteBonificable.Label.Name = "uxlblEtiqueta"
        Me.uxtxtImporteBonificable.Label.Size = New System.Drawing.Size(96, 13)
        Me.uxtxtImporteBonificable.Label.TabIndex = 0
        Me.uxtxtImporteBonificable.Label.Text = "Importe bonificable"
        Me.uxtxtImporteBonificable.Location = New System.Drawing.Point(11, 64)
        Me.uxtxtImporteBonificable.MargenPanelControles = 100
        Me.uxtxtImporteBonificable.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtImporteBonificable.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtImporteBonificable.Name = "uxtxtImporteBonificable"
        Me.uxtxtImporteBonificable.NombreCampo = Nothing
        Me.uxtxtImporteBonificable.NombreParametro = Nothing
        Me.uxtxtImporteBonificable.Size = New System.Drawing.Size(406, 24)
        Me.uxtxtImporteBonificable.TabIndex = 2
        Me.uxtxtImporteBonificable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtImporteBonificable.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Decimales
        '
        'uxgbxEstadoActualCredito
        '
        Me.uxgbxEstadoActualCredito.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgbxEstadoActualCredito.Controls.Add(Me.Label5)
        Me.uxgbxEstadoActualCredito.Controls.Add(Me.Label4)
        Me.uxgbxEstadoActualCredito.Controls.Add(Me.Label3)
        Me.uxgbxEstadoActualCredito.Controls.Add(Me.Label2)
        Me.uxgbxEstadoActualCredito.Controls.Add(Me.uxtxtCreditoConsumido)
        Me.uxgbxEstadoActualCredito.Controls.Add(Me.uxtxtAportaciónPrivadaExigida)
        Me.uxgbxEstadoActualCredito.Controls.Add(Me.uxtxtCreditoAsignado)
        Me.uxgbxEstadoActualCredito.Controls.Add(Me.uxtxtAportacionPrivadaRealizada)
        Me.uxgbxEstadoActualCredito.Location = New System.Drawing.Point(12, 141)
        Me.uxgbxEstadoActualCredito.Name = "uxgbxEstadoActualCredito"
        Me.uxgbxEstadoActualCredito.Size = New System.Drawing.Size(445, 119)
        Me.uxgbxEstadoActualCredito.TabIndex = 2
        Me.uxgbxEstadoActualCredito.TabStop = False
        Me.uxgbxEstadoActualCredito.Text = "Estado actual del crédito"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(420, 92)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(15, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "%"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(420, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "€"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(420, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "€"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(420, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "%"
        '
        'uxtxtCreditoConsumido
        '
        Me.uxtxtCreditoConsumido.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtCreditoConsumido.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCreditoConsumido.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtCreditoConsumido.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtCreditoConsumido.Estilo = Recursos.LabelBase.EstiloControl.TextoLibre
        Me.uxtxtCreditoConsumido.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtCreditoConsumido.Formato = Nothing
        Me.uxtxtCreditoConsumido.ForzarCero = True
        Me.uxtxtCreditoConsumido.Label.AutoSize = True
        Me.uxtxtCreditoConsumido.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCreditoConsumido.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtCreditoConsumido.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtCreditoConsumido.Label.Name = "uxlblEtiqueta"
        Me.uxtxtCreditoConsumido.Label.Size = New System.Drawing.Size(94, 13)
        Me.uxtxtCreditoConsumido.Label.TabIndex = 0
        Me.uxtxtCreditoConsumido.Label.Text = "Crédito consumido"
        Me.uxtxtCreditoConsumido.Location = New System.Drawing.Point(11, 39)
        Me.uxtxtCreditoConsumido.MargenPanelControles = 100
        Me.uxtxtCreditoConsumido.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtCreditoConsumido.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtCreditoConsumido.Name = "uxtxtCreditoConsumido"
        Me.uxtxtCreditoConsumido.NombreCampo = Nothing
        Me.uxtxtCreditoConsumido.NombreParametro = Nothing
        Me.uxtxtCreditoConsumido.Size = New System.Drawing.Size(406, 24)
        Me.uxtxtCreditoConsumido.TabIndex = 1
        Me.uxtxtCreditoConsumido.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtCreditoConsumido.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Decimales
        '
        'uxtxtAportaciónPrivadaExigida
        '
        Me.uxtxtAportaciónPrivadaExigida.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtAportaciónPrivadaExigida.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtAportaciónPrivadaExigida.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtAportaciónPrivadaExigida.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtAportaciónPrivadaExigida.Estilo = Recursos.LabelBase.EstiloControl.TextoLibre
        Me.uxtxtAportaciónPrivadaExigida.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtAportaciónPrivadaExigida.Formato = Nothing
        Me.uxtxtAportaciónPrivadaExigida.ForzarCero = True
        Me.uxtxtAportaciónPrivadaExigida.Label.AutoSize = True
        Me.uxtxtAportaciónPrivadaExigida.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtAportaciónPrivadaExigida.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtAportaciónPrivadaExigida.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtAportaciónPrivadaExigida.Label.Name = "uxlblEtiqueta"
        Me.uxtxtAportaciónPrivadaExigida.Label.Size = New System.Drawing.Size(132, 13)
        Me.uxtxtAportaciónPrivadaExigida.Label.TabIndex = 0
        Me.uxtxtAportaciónPrivadaExigida.Label.Text = "Aportación privada exigida"
        Me.uxtxtAportaciónPrivadaExigida.Location = New System.Drawing.Point(11, 63)
        Me.uxtxtAportaciónPrivadaExigida.MargenPanelControles = 100
        Me.uxtxtAportaciónPrivadaExigida.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtAportaciónPrivadaExigida.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtAportaciónPrivadaExigida.Name = "uxtxtAportaciónPrivadaExigida"
        Me.uxtxtAportaciónPrivadaExigida.NombreCampo = Nothing
        Me.uxtxtAportaciónPrivadaExigida.NombreParametro = Nothing
        Me.uxtxtAportaciónPrivadaExigida.Size = New System.Drawing.Size(406, 24)
        Me.uxtxtAportaciónPrivadaExigida.TabIndex = 2
        Me.uxtxtAportaciónPrivadaExigida.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtAportaciónPrivadaExigida.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Decimales
        '
        'uxtxtCreditoAsignado
        '
        Me.uxtxtCreditoAsignado.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtCreditoAsignado.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCreditoAsignado.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtCreditoAsignado.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtCreditoAsignado.Estilo = Recursos.LabelBase.EstiloControl.TextoLibre
        Me.uxtxtCreditoAsignado.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtCreditoAsignado.Formato = Nothing
        Me.uxtxtCreditoAsignado.ForzarCero = True
        Me.uxtxtCreditoAsignado.Label.AutoSize = True
        Me.uxtxtCreditoAsignado.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCreditoAsignado.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtCreditoAsignado.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtCreditoAsignado.Label.Name = "uxlblEtiqueta"
        Me.uxtxtCreditoAsignado.Label.Size = New System.Drawing.Size(86, 13)
        Me.uxtxtCreditoAsignado.Label.TabIndex = 0
        Me.uxtxtCreditoAsignado.Label.Text = "Crédito asignado"
        Me.uxtxtCreditoAsignado.Location = New System.Drawing.Point(11, 16)
        Me.uxtxtCreditoAsignado.MargenPanelControles = 100
        Me.uxtxtCreditoAsignado.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtCreditoAsignado.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtCreditoAsignado.Name = "uxtxtCreditoAsignado"
        Me.uxtxtCreditoAsignado.NombreCampo = Nothing
        Me.uxtxtCreditoAsignado.NombreParametro = Nothing
        Me.uxtxtCreditoAsignado.Size = New System.Drawing.Size(406, 24)
        Me.uxtxtCreditoAsignado.TabIndex = 0
        Me.uxtxtCreditoAsignado.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtCreditoAsignado.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Decimales
        '
        'uxtxtAportacionPrivadaRealizada
        '
        Me.uxtxtAportacionPrivadaRealizada.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtAportacionPrivadaRealizada.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtAportacionPrivadaRealizada.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtAportacionPrivadaRealizada.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtAportacionPrivadaRealizada.Estilo = Recursos.LabelBase.EstiloControl.TextoLibre
        Me.uxtxtAportacionPrivadaRealizada.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtAportacionPrivadaRealizada.Formato = Nothing
        Me.uxtxtAportacionPrivadaRealizada.ForzarCero = True
        Me.uxtxtAportacionPrivadaRealizada.Label.AutoSize = True
        Me.uxtxtAportacionPrivadaRealizada.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtAportacionPrivadaRealizada.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtAportacionPrivadaRealizada.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtAportacionPrivadaRealizada.Label.Name = "uxlblEtiqueta"
        Me.uxtxtAportacionPrivadaRealizada.Label.Size = New System.Drawing.Size(141, 13)
        Me.uxtxtAportacionPrivadaRealizada.Label.TabIndex = 0
        Me.uxtxtAportacionPrivadaRealizada.Label.Text = "Aportación privada realizada"
        Me.uxtxtAportacionPrivadaRealizada.Location = New System.Drawing.Point(11, 87)
        Me.uxtxtAportacionPrivadaRealizada.MargenPanelControles = 100
        Me.uxtxtAportacionPrivadaRealizada.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtAportacionPrivadaRealizada.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtAportacionPrivadaRealizada.Name = "uxtxtAportacionPrivadaRealizada"
        Me.uxtxtAportacionPrivadaRealizada.NombreCampo = Nothing
        Me.uxtxtAportacionPrivadaRealizada.NombreParametro = Nothing
        Me.uxtxtAportacionPrivadaRealizada.Size = New System.Drawing.Size(406, 24)
        Me.uxtxtAportacionPrivadaRealizada.TabIndex = 3
        Me.uxtxtAportacionPrivadaRealizada.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtAportacionPrivadaRealizada.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Decimales
        '
        'uxbtnVisualizar
        '
        Me.uxbtnVisualizar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxbtnVisualizar.Location = New System.Drawing.Point(397, 388)
        Me.uxbtnVisualizar.Name = "uxbtnVisualizar"
        Me.uxbtnVisualizar.Size = New System.Drawing.Size(60, 55)
        Me.uxbtnVisualizar.TabIndex = 4
        Me.uxbtnVisualizar.Tag = "Hoja"
        Me.uxbtnVisualizar.Text = "Visualizar"
        Me.uxbtnVisualizar.UseVisualStyleBackColor = True
        '
        'uxpckFechaComunicacionEmpresa
        '
        Me.uxpckFechaComunicacionEmpresa.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxpckFechaComunicacionEmpresa.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFechaComunicacionEmpresa.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxpckFechaComunicacionEmpresa.DiaInicial = Recursos.DateTimePickerI.TipoDiaInicial.Ninguno
        Me.uxpckFechaComunicacionEmpresa.Estilo = Recursos.LabelBase.EstiloControl.TextoLibre
        Me.uxpckFechaComunicacionEmpresa.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxpckFechaComunicacionEmpresa.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.uxpckFechaComunicacionEmpresa.Label.AutoSize = True
        Me.uxpckFechaComunicacionEmpresa.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxpckFechaComunicacionEmpresa.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxpckFechaComunicacionEmpresa.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxpckFechaComunicacionEmpresa.Label.Name = "uxlblEtiqueta"
        Me.uxpckFechaComunicacionEmpresa.Label.Size = New System.Drawing.Size(184, 13)
        Me.uxpckFechaComunicacionEmpresa.Label.TabIndex = 0
        Me.uxpckFechaComunicacionEmpresa.Label.Text = "Fecha de comunicación a la empresa"
        Me.uxpckFechaComunicacionEmpresa.Location = New System.Drawing.Point(23, 9)
        Me.uxpckFechaComunicacionEmpresa.MargenPanelControles = 100
        Me.uxpckFechaComunicacionEmpresa.Margin = New System.Windows.Forms.Padding(0)
        Me.uxpckFechaComunicacionEmpresa.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxpckFechaComunicacionEmpresa.Name = "uxpckFechaComunicacionEmpresa"
        Me.uxpckFechaComunicacionEmpresa.NombreCampo = Nothing
        Me.uxpckFechaComunicacionEmpresa.NombreParametro = Nothing
        Me.uxpckFechaComunicacionEmpresa.ShowCheckBox = False
        Me.uxpckFechaComunicacionEmpresa.Size = New System.Drawing.Size(296, 24)
        Me.uxpckFechaComunicacionEmpresa.TabIndex = 0
        '
        'uxpckMesBonificacion
        '
        Me.uxpckMesBonificacion.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxpckMesBonificacion.BackColor = System.Drawing.Color.Transparent
        Me.uxpckMesBonificacion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxpckMesBonificacion.DiaInicial = Recursos.DateTimePickerI.TipoDiaInicial.Ninguno
        Me.uxpckMesBonificacion.Estilo = Recursos.LabelBase.EstiloControl.TextoLibre
        Me.uxpckMesBonificacion.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxpckMesBonificacion.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.uxpckMesBonificacion.Label.AutoSize = True
        Me.uxpckMesBonificacion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxpckMesBonificacion.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxpckMesBonificacion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxpckMesBonificacion.Label.Name = "uxlblEtiqueta"
        Me.uxpckMesBonificacion.Label.Size = New System.Drawing.Size(102, 13)
        Me.uxpckMesBonificacion.Label.TabIndex = 0
        Me.uxpckMesBonificacion.Label.Text = "Mes de bonificación"
        Me.uxpckMesBonificacion.Location = New System.Drawing.Point(11, 88)
        Me.uxpckMesBonificacion.MargenPanelControles = 100
        Me.uxpckMesBonificacion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxpckMesBonificacion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxpckMesBonificacion.Name = "uxpckMesBonificacion"
        Me.uxpckMesBonificacion.NombreCampo = Nothing
        Me.uxpckMesBonificacion.NombreParametro = Nothing
        Me.uxpckMesBonificacion.ShowCheckBox = False
        Me.uxpckMesBonificacion.Size = New System.Drawing.Size(329, 24)
        Me.uxpckMesBonificacion.TabIndex = 3
        '
        'uxgrpCursosBonificados
        '
        Me.uxgrpCursosBonificados.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.uxgrpCursosBonificados.Controls.Add(Me.Label9)
        Me.uxgrpCursosBonificados.Controls.Add(Me.Label8)
        Me.uxgrpCursosBonificados.Controls.Add(Me.Label7)
        Me.uxgrpCursosBonificados.Controls.Add(Me.uxpckMesBonificacion)
        Me.uxgrpCursosBonificados.Controls.Add(Me.uxtxtBonificacion)
        Me.uxgrpCursosBonificados.Controls.Add(Me.uxtxtAportacionPrivada)
        Me.uxgrpCursosBonificados.Controls.Add(Me.uxtxtCosteSalarial)
        Me.uxgrpCursosBonificados.Location = New System.Drawing.Point(12, 266)
        Me.uxgrpCursosBonificados.Name = "uxgrpCursosBonificados"
        Me.uxgrpCursosBonificados.Size = New System.Drawing.Size(445, 118)
        Me.uxgrpCursosBonificados.TabIndex = 3
        Me.uxgrpCursosBonificados.TabStop = False
        Me.uxgrpCursosBonificados.Text = "Cursos bonificados"
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(420, 69)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(13, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "€"
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(420, 45)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "€"
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(420, 21)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "€"
        '
        'uxtxtBonificacion
        '
        Me.uxtxtBonificacion.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtBonificacion.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtBonificacion.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtBonificacion.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtBonificacion.Estilo = Recursos.LabelBase.EstiloControl.TextoLibre
        Me.uxtxtBonificacion.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtBonificacion.Formato = Nothing
        Me.uxtxtBonificacion.ForzarCero = True
        Me.uxtxtBonificacion.Label.AutoSize = True
        Me.uxtxtBonificacion.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtBonificacion.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtBonificacion.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtBonificacion.Label.Name = "uxlblEtiqueta"
        Me.uxtxtBonificacion.Label.Size = New System.Drawing.Size(65, 13)
        Me.uxtxtBonificacion.Label.TabIndex = 0
        Me.uxtxtBonificacion.Label.Text = "Bonificación"
        Me.uxtxtBonificacion.Location = New System.Drawing.Point(11, 64)
        Me.uxtxtBonificacion.MargenPanelControles = 100
        Me.uxtxtBonificacion.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtBonificacion.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtBonificacion.Name = "uxtxtBonificacion"
        Me.uxtxtBonificacion.NombreCampo = Nothing
        Me.uxtxtBonificacion.NombreParametro = Nothing
        Me.uxtxtBonificacion.Size = New System.Drawing.Size(406, 24)
        Me.uxtxtBonificacion.TabIndex = 2
        Me.uxtxtBonificacion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtBonificacion.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Decimales
        '
        'uxtxtAportacionPrivada
        '
        Me.uxtxtAportacionPrivada.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtAportacionPrivada.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtAportacionPrivada.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtAportacionPrivada.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtAportacionPrivada.Estilo = Recursos.LabelBase.EstiloControl.TextoLibre
        Me.uxtxtAportacionPrivada.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtAportacionPrivada.Formato = Nothing
        Me.uxtxtAportacionPrivada.ForzarCero = True
        Me.uxtxtAportacionPrivada.Label.AutoSize = True
        Me.uxtxtAportacionPrivada.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtAportacionPrivada.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtAportacionPrivada.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtAportacionPrivada.Label.Name = "uxlblEtiqueta"
        Me.uxtxtAportacionPrivada.Label.Size = New System.Drawing.Size(96, 13)
        Me.uxtxtAportacionPrivada.Label.TabIndex = 0
        Me.uxtxtAportacionPrivada.Label.Text = "Aportación privada"
        Me.uxtxtAportacionPrivada.Location = New System.Drawing.Point(11, 40)
        Me.uxtxtAportacionPrivada.MargenPanelControles = 100
        Me.uxtxtAportacionPrivada.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtAportacionPrivada.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtAportacionPrivada.Name = "uxtxtAportacionPrivada"
        Me.uxtxtAportacionPrivada.NombreCampo = Nothing
        Me.uxtxtAportacionPrivada.NombreParametro = Nothing
        Me.uxtxtAportacionPrivada.Size = New System.Drawing.Size(406, 24)
        Me.uxtxtAportacionPrivada.TabIndex = 1
        Me.uxtxtAportacionPrivada.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtAportacionPrivada.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Decimales
        '
        'uxtxtCosteSalarial
        '
        Me.uxtxtCosteSalarial.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.uxtxtCosteSalarial.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCosteSalarial.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.uxtxtCosteSalarial.ColorFoco = System.Drawing.Color.LightCyan
        Me.uxtxtCosteSalarial.Estilo = Recursos.LabelBase.EstiloControl.TextoLibre
        Me.uxtxtCosteSalarial.EstiloEtiqueta = Recursos.LabelBase.EstiloControlEtiqueta.Normal
        Me.uxtxtCosteSalarial.Formato = Nothing
        Me.uxtxtCosteSalarial.ForzarCero = True
        Me.uxtxtCosteSalarial.Label.AutoSize = True
        Me.uxtxtCosteSalarial.Label.BackColor = System.Drawing.Color.Transparent
        Me.uxtxtCosteSalarial.Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.uxtxtCosteSalarial.Label.Location = New System.Drawing.Point(0, 3)
        Me.uxtxtCosteSalarial.Label.Name = "uxlblEtiqueta"
        Me.uxtxtCosteSalarial.Label.Size = New System.Drawing.Size(69, 13)
        Me.uxtxtCosteSalarial.Label.TabIndex = 0
        Me.uxtxtCosteSalarial.Label.Text = "Coste salarial"
        Me.uxtxtCosteSalarial.Location = New System.Drawing.Point(11, 16)
        Me.uxtxtCosteSalarial.MargenPanelControles = 100
        Me.uxtxtCosteSalarial.Margin = New System.Windows.Forms.Padding(0)
        Me.uxtxtCosteSalarial.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxtxtCosteSalarial.Name = "uxtxtCosteSalarial"
        Me.uxtxtCosteSalarial.NombreCampo = Nothing
        Me.uxtxtCosteSalarial.NombreParametro = Nothing
        Me.uxtxtCosteSalarial.Size = New System.Drawing.Size(406, 24)
        Me.uxtxtCosteSalarial.TabIndex = 0
        Me.uxtxtCosteSalarial.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.uxtxtCosteSalarial.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Decimales
        '
        'InformeBonificacionDatosForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(465, 448)
        Me.Controls.Add(Me.uxgrpCursosBonificados)
        Me.Controls.Add(Me.uxbtnVisualizar)
        Me.Controls.Add(Me.uxpckFechaComunicacionEmpresa)
        Me.Controls.Add(Me.uxgbxMovimientoCredito)
        Me.Controls.Add(Me.uxgbxEstadoActualCredito)
        Me.DoubleBuffered = True
        Me.MinimumSize = New System.Drawing.Size(473, 482)
        Me.Name = "InformeBonificacionDatosForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Hoja16"
        Me.Text = "Datos editables del informe de bonificación"
        Me.uxgbxMovimientoCredito.ResumeLayout(False)
        Me.uxgbxMovimientoCredito.PerformLayout()
        Me.uxgbxEstadoActualCredito.ResumeLayout(False)
        Me.uxgbxEstadoActualCredito.PerformLayout()
        Me.uxgrpCursosBonificados.ResumeLayout(False)
        Me.uxgrpCursosBonificados.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uxpckFechaComunicacionEmpresa As Recursos.LabelDate
    Friend WithEvents uxtxtMesAplicacion As Recursos.LabelText
    Friend WithEvents uxtxtMesPresentacion As Recursos.LabelText
    Friend WithEvents uxtxtImporteBonificable As Recursos.LabelText
    Friend WithEvents uxtxtCreditoAsignado As Recursos.LabelText
    Friend WithEvents uxtxtCreditoConsumido As Recursos.LabelText
    Friend WithEvents uxtxtAportaciónPrivadaExigida As Recursos.LabelText
    Friend WithEvents uxtxtAportacionPrivadaRealizada As Recursos.LabelText
    Friend WithEvents uxgbxMovimientoCredito As System.Windows.Forms.GroupBox
    Friend WithEvents uxgbxEstadoActualCredito As System.Windows.Forms.GroupBox
    Friend WithEvents uxbtnVisualizar As System.Windows.Forms.Button
    Friend WithEvents uxpckMesBonificacion As Recursos.LabelDate
    Friend WithEvents uxgrpCursosBonificados As System.Windows.Forms.GroupBox
    Friend WithEvents uxtxtBonificacion As Recursos.LabelText
    Friend WithEvents uxtxtAportacionPrivada As Recursos.LabelText
    Friend WithEvents uxtxtCosteSalarial As Recursos.LabelText
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
