Partial Public Class AccionesFormativasModiForm
    Inherits Recursos.Comun.ControlUX.GalvaraFormModi

    '''<summary>
    '''Método necesario para admitir el Diseñador. No se puede modificar
    '''el contenido del método con el editor de código.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        CType(Me.uxfltEncuestasNombre, Recursos.FiltroBase).CheckBox.AutoSize = True
        CType(Me.uxfltEncuestasNombre, Recursos.FiltroBase).CheckBox.BackColor = System.Drawing.Color.Transparent
        CType(Me.uxfltEncuestasNombre, Recursos.FiltroBase).CheckBox.Location = New System.Drawing.Point(0, 3)
        CType(Me.uxfltEncuestasNombre, Recursos.FiltroBase).CheckBox.Name = "uxchkFiltro"
        CType(Me.uxfltEncuestasNombre, Recursos.FiltroBase).CheckBox.Size = New System.Drawing.Size(63, 17)
        CType(Me.uxfltEncuestasNombre, Recursos.FiltroBase).CheckBox.TabIndex = 0
        CType(Me.uxfltEncuestasNombre, Recursos.FiltroBase).CheckBox.Text = "Nombre"
        CType(Me.uxfltEncuestasNombre, Recursos.FiltroBase).CheckBox.UseVisualStyleBackColor = False
        Me.uxfltEncuestasNombre.ColorFoco = System.Drawing.Color.LightCyan
        CType(Me.uxfltEncuestasNombre, Recursos.FiltroBase).Estilo = Recursos.FiltroBase.EstiloControl.Ninguno
        Me.uxfltEncuestasNombre.Location = New System.Drawing.Point(8, 17)
        CType(Me.uxfltEncuestasNombre, Recursos.FiltroBase).MargenPanelControles = -20
        Me.uxfltEncuestasNombre.Margin = New System.Windows.Forms.Padding(0)
        Me.uxfltEncuestasNombre.MinimumSize = New System.Drawing.Size(0, 24)
        Me.uxfltEncuestasNombre.Name = "uxfltEncuestasNombre"
        CType(Me.uxfltEncuestasNombre, Recursos.FiltroBase).NombreParametro = "@Nombre"
        Me.uxfltEncuestasNombre.Size = New System.Drawing.Size(361, 24)
        Me.uxfltEncuestasNombre.TabIndex = 5
        Me.uxfltEncuestasNombre.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.uxfltEncuestasNombre.TipoComparacion = Recursos.Comun.ControlUX.CadenaArgs.Todas
        Me.uxfltEncuestasNombre.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        '
        'uxErrorProvider
        '
        Me.uxErrorProvider.BlinkRate = 200
        Me.uxErrorProvider.ContainerControl = Me
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(873, 18)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(60, 55)
        Me.Button1.TabIndex = 4
        Me.Button1.Tag = ""
        Me.Button1.Text = "Buscar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(415, 20)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(103, 17)
        Me.CheckBox1.TabIndex = 3
        Me.CheckBox1.Text = "Tipo documento"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(6, 20)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(63, 17)
        Me.CheckBox2.TabIndex = 2
        Me.CheckBox2.Text = "Nombre"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Location = New System.Drawing.Point(886, 18)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(60, 55)
        Me.Button2.TabIndex = 4
        Me.Button2.Tag = ""
        Me.Button2.Text = "Buscar"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(415, 20)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(103, 17)
        Me.CheckBox3.TabIndex = 3
        Me.CheckBox3.Text = "Tipo documento"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(6, 20)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(63, 17)
        Me.CheckBox4.TabIndex = 2
        Me.CheckBox4.Text = "Nombre"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'uxMenuGrid
        '
        Me.uxMenuGrid.AllowMerge = False
        Me.uxMenuGrid.Grid = Nothing
        Me.uxMenuGrid.Name = "uxMenuGrid"
        Me.uxMenuGrid.Size = New System.Drawing.Size(61, 4)
        '
        'TextBoxI1
        '
        Me.TextBoxI1.ColorFoco = System.Drawing.SystemColors.Window
        Me.TextBoxI1.Location = New System.Drawing.Point(75, 18)
        Me.TextBoxI1.Name = "TextBoxI1"
        Me.TextBoxI1.Size = New System.Drawing.Size(253, 20)
        Me.TextBoxI1.TabIndex = 1
        Me.TextBoxI1.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        '
        'ListBoxI1
        '
        Me.ListBoxI1.ColorFoco = System.Drawing.SystemColors.Window
        Me.ListBoxI1.FormattingEnabled = True
        Me.ListBoxI1.Location = New System.Drawing.Point(523, 18)
        Me.ListBoxI1.MiembroMostrar = Nothing
        Me.ListBoxI1.MiembroValor = Nothing
        Me.ListBoxI1.Name = "ListBoxI1"
        Me.ListBoxI1.ProcSelect = Nothing
        Me.ListBoxI1.Size = New System.Drawing.Size(297, 95)
        Me.ListBoxI1.TabIndex = 0
        '
        'TextBoxI2
        '
        Me.TextBoxI2.ColorFoco = System.Drawing.SystemColors.Window
        Me.TextBoxI2.Location = New System.Drawing.Point(75, 18)
        Me.TextBoxI2.Name = "TextBoxI2"
        Me.TextBoxI2.Size = New System.Drawing.Size(253, 20)
        Me.TextBoxI2.TabIndex = 1
        Me.TextBoxI2.TipoDatosValidacion = Recursos.TextBoxI.TipoDatos.Todos
        Me.TextBoxI2.Visible = False
        '
        'ListBoxI2
        '
        Me.ListBoxI2.ColorFoco = System.Drawing.SystemColors.Window
        Me.ListBoxI2.FormattingEnabled = True
        Me.ListBoxI2.Location = New System.Drawing.Point(523, 18)
        Me.ListBoxI2.MiembroMostrar = Nothing
        Me.ListBoxI2.MiembroValor = Nothing
        Me.ListBoxI2.Name = "ListBoxI2"
        Me.ListBoxI2.ProcSelect = Nothing
        Me.ListBoxI2.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.ListBoxI2.Size = New System.Drawing.Size(297, 95)
        Me.ListBoxI2.TabIndex = 0
        Me.ListBoxI2.Visible = False
        '
        'uxgbxBarraProgreso
        '
        Me.uxgbxBarraProgreso.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxgbxBarraProgreso.Controls.Add(Me.uxlblPorcentaje)
        Me.uxgbxBarraProgreso.Controls.Add(Me.uxProgressBar)
        Me.uxgbxBarraProgreso.Location = New System.Drawing.Point(12, 662)
        Me.uxgbxBarraProgreso.Name = "uxgbxBarraProgreso"
        Me.uxgbxBarraProgreso.Size = New System.Drawing.Size(848, 61)
        Me.uxgbxBarraProgreso.TabIndex = 8
        Me.uxgbxBarraProgreso.TabStop = False
        Me.uxgbxBarraProgreso.Text = "Subiendo ficha al FTP (Pack Pro)"
        Me.uxgbxBarraProgreso.Visible = False
        '
        'uxlblPorcentaje
        '
        Me.uxlblPorcentaje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxlblPorcentaje.Location = New System.Drawing.Point(802, 27)
        Me.uxlblPorcentaje.Name = "uxlblPorcentaje"
        Me.uxlblPorcentaje.Size = New System.Drawing.Size(40, 13)
        Me.uxlblPorcentaje.TabIndex = 7
        Me.uxlblPorcentaje.Text = "100 %"
        Me.uxlblPorcentaje.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'uxProgressBar
        '
        Me.uxProgressBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uxProgressBar.Location = New System.Drawing.Point(11, 25)
        Me.uxProgressBar.Name = "uxProgressBar"
        Me.uxProgressBar.Size = New System.Drawing.Size(783, 18)
        Me.uxProgressBar.TabIndex = 6
        '
        'AccionesFormativasModiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BotonSalir = Me.uxbtnSalir
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.uxgbxBarraProgreso)
        Me.Controls.Add(Me.uxbtnSalir)
        Me.Controls.Add(Me.uxTabControl)
        Me.Controls.Add(Me.uxbtnGuardar)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MinimumSize = New System.Drawing.Size(300, 300)
        Me.Name = "AccionesFormativasModiForm"
        Me.NombreId = "@IdAccionFormativa"
        Me.NombreIdRegistro = "IdAccionFormativa"
        Me.ProcDelete = "up_fe_AccionesFormativas_Delete"
        Me.ProcInsert = "up_fe_AccionesFormativas_Insert"
        Me.ProcSelect = "up_fe_AccionesFormativas_Select"
        Me.ProcUpdate = "up_fe_AccionesFormativas_Update"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Proyecto16"
        Me.Text = "Añadir / modificar acción formativa"
        Me.uxTabControl.ResumeLayout(False)
        Me.uxTabPageDatosGenerales.ResumeLayout(False)
        Me.uxTabPageDatosGenerales.PerformLayout()
        Me.uxgrpCostesAccion.ResumeLayout(False)
        Me.uxgrpCostesAccion.PerformLayout()
        CType(Me.uxnumCostesAlumno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxnumCostesImparticion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxGroupBoxMedida.ResumeLayout(False)
        Me.uxGroupBoxMedida.PerformLayout()
        CType(Me.uxNumericUpDownParticipantes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxgrdParticipantes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uxgrdSector, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxTabPageAgrupaciones.ResumeLayout(False)
        Me.uxTabPagePlataforma.ResumeLayout(False)
        Me.uxTabPageMateriales.ResumeLayout(False)
        Me.uxgrpMateriales.ResumeLayout(False)
        Me.uxTabPageDocumentos.ResumeLayout(False)
        Me.uxgrpDocumentos.ResumeLayout(False)
        Me.uxgrpDocumentos.PerformLayout()
        Me.uxTabPageDocumentacion.ResumeLayout(False)
        Me.uxgrpDocumentacion.ResumeLayout(False)
        Me.uxgrpDocumentacion.PerformLayout()
        Me.uxTabPageDiplomas.ResumeLayout(False)
        Me.uxgrpDiplomas.ResumeLayout(False)
        Me.uxTabPageContenidoTraseraDiploma.ResumeLayout(False)
        Me.uxTabPageRedAgencias.ResumeLayout(False)
        Me.uxTabPageContenidosElearning.ResumeLayout(False)
        CType(Me.uxgrdContenidosElearning, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxTabPageEncuestas.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.uxErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uxgbxBarraProgreso.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
