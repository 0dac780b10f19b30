Partial Class frmConfiguracionResidencia
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfiguracionResidencia))
        Dim Style9 As C1.Win.C1TrueDBGrid.Style = New C1.Win.C1TrueDBGrid.Style
        Me.TrueDBDropdownTipEstadoMesaPuesto.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.Single
        Me.TrueDBDropdownTipEstadoMesaPuesto.RowHeight = 15
        Me.TrueDBDropdownTipEstadoMesaPuesto.RowSubDividerColor = System.Drawing.Color.DarkGray
        Me.TrueDBDropdownTipEstadoMesaPuesto.ScrollTips = False
        Me.TrueDBDropdownTipEstadoMesaPuesto.Size = New System.Drawing.Size(211, 232)
        Me.TrueDBDropdownTipEstadoMesaPuesto.Style = Style9
        Me.TrueDBDropdownTipEstadoMesaPuesto.TabIndex = 11
        Me.TrueDBDropdownTipEstadoMesaPuesto.Text = "C1TrueDBDropdown1"
        Me.TrueDBDropdownTipEstadoMesaPuesto.Visible = False
        Me.TrueDBDropdownTipEstadoMesaPuesto.PropBag = resources.GetString("TrueDBDropdownTipEstadoMesaPuesto.PropBag")
        '
        'TDBGridMesas
        '
        Me.TDBGridMesas.AllowAddNew = True
        Me.TDBGridMesas.AllowArrows = False
        Me.TDBGridMesas.AllowColMove = False
        Me.TDBGridMesas.AllowColSelect = False
        Me.TDBGridMesas.AllowDelete = True
        Me.TDBGridMesas.AllowFilter = False
        Me.TDBGridMesas.AllowSort = False
        Me.TDBGridMesas.CaptionHeight = 17
        Me.TDBGridMesas.CellTips = C1.Win.C1TrueDBGrid.CellTipEnum.Floating
        Me.TDBGridMesas.CellTipsDelay = 5
        Me.TDBGridMesas.ColumnFooters = True
        Me.TDBGridMesas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TDBGridMesas.ExtendRightColumn = True
        Me.TDBGridMesas.FetchRowStyles = True
        Me.TDBGridMesas.FilterBar = True
        Me.TDBGridMesas.GroupByCaption = "Arrastre una columna aquí para agrupar por esa columna"
        Me.TDBGridMesas.Images.Add(CType(resources.GetObject("TDBGridMesas.Images"), System.Drawing.Image))
        Me.TDBGridMesas.LinesPerRow = 1
        Me.TDBGridMesas.Location = New System.Drawing.Point(0, 16)
        Me.TDBGridMesas.MaintainRowCurrency = True
        Me.TDBGridMesas.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.TDBGridMesas.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.Simple
        Me.TDBGridMesas.Name = "TDBGridMesas"
        Me.TDBGridMesas.PictureHeaderRow = CType(resources.GetObject("TDBGridMesas.PictureHeaderRow"), System.Drawing.Image)
        Me.TDBGridMesas.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGridMesas.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGridMesas.PreviewInfo.ZoomFactor = 75
        Me.TDBGridMesas.PrintInfo.PageSettings = CType(resources.GetObject("TDBGridMesas.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGridMesas.RowHeight = 15
        Me.TDBGridMesas.Size = New System.Drawing.Size(647, 421)
        Me.TDBGridMesas.TabAction = C1.Win.C1TrueDBGrid.TabActionEnum.GridNavigation
        Me.TDBGridMesas.TabIndex = 2
        Me.TDBGridMesas.Text = "C1TrueDBGrid1"
        Me.TDBGridMesas.PropBag = resources.GetString("TDBGridMesas.PropBag")
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(647, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "2: Configure las habitaciones que tiene la planta : "
        '
        'TDBGridPuestos
        '
        Me.TDBGridPuestos.AllowAddNew = True
        Me.TDBGridPuestos.AllowArrows = False
        Me.TDBGridPuestos.AllowColMove = False
        Me.TDBGridPuestos.AllowColSelect = False
        Me.TDBGridPuestos.AllowDelete = True
        Me.TDBGridPuestos.AllowFilter = False
        Me.TDBGridPuestos.AllowSort = False
        Me.TDBGridPuestos.AllowUpdateOnBlur = False
        Me.TDBGridPuestos.CaptionHeight = 17
        Me.TDBGridPuestos.CellTips = C1.Win.C1TrueDBGrid.CellTipEnum.Floating
        Me.TDBGridPuestos.CellTipsDelay = 5
        Me.TDBGridPuestos.ColumnFooters = True
        Me.TDBGridPuestos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TDBGridPuestos.ExtendRightColumn = True
        Me.TDBGridPuestos.FetchRowStyles = True
        Me.TDBGridPuestos.FilterBar = True
        Me.TDBGridPuestos.GroupByCaption = "Arrastre una columna aquí para agrupar por esa columna"
        Me.TDBGridPuestos.Images.Add(CType(resources.GetObject("TDBGridPuestos.Images"), System.Drawing.Image))
        Me.TDBGridPuestos.LinesPerRow = 1
        Me.TDBGridPuestos.Location = New System.Drawing.Point(0, 16)
        Me.TDBGridPuestos.MaintainRowCurrency = True
        Me.TDBGridPuestos.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.TDBGridPuestos.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.Simple
        Me.TDBGridPuestos.Name = "TDBGridPuestos"
        Me.TDBGridPuestos.PictureHeaderRow = CType(resources.GetObject("TDBGridPuestos.PictureHeaderRow"), System.Drawing.Image)
        Me.TDBGridPuestos.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.TDBGridPuestos.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.TDBGridPuestos.PreviewInfo.ZoomFactor = 75
        Me.TDBGridPuestos.PrintInfo.PageSettings = CType(resources.GetObject("TDBGridPuestos.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.TDBGridPuestos.RowHeight = 15
        Me.TDBGridPuestos.Size = New System.Drawing.Size(312, 421)
        Me.TDBGridPuestos.TabAction = C1.Win.C1TrueDBGrid.TabActionEnum.GridNavigation
        Me.TDBGridPuestos.TabIndex = 1
        Me.TDBGridPuestos.Text = "C1TrueDBGrid1"
        Me.TDBGridPuestos.PropBag = resources.GetString("TDBGridPuestos.PropBag")
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(312, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "3: Configure las plazas que tiene la habitación : "
        '
        'frmConfiguracionResidencia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(965, 780)
        Me.Controls.Add(Me.KrNavConfiguracion)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmConfiguracionResidencia"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configuración Residencia"
        CType(Me.KrNavConfiguracion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KrNavConfiguracion.ResumeLayout(False)
        CType(Me.KrPageDatosGenerales, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KrPageDatosGenerales.ResumeLayout(False)
        Me.SplitContainer7.Panel1.ResumeLayout(False)
        Me.SplitContainer7.Panel2.ResumeLayout(False)
        Me.SplitContainer7.Panel2.PerformLayout()
        Me.SplitContainer7.ResumeLayout(False)
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        CType(Me.TBtnCerrarDatGen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnAceptarDatGen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnEliminarDatGen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnEditarDatGen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnNuevoDatGen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.brnAñadirPlazas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnGenerarPlazas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KrPageCfgHabitaciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KrPageCfgHabitaciones.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.ResumeLayout(False)
        CType(Me.TDBGridPlantas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanelToolBarFicha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanelToolBarFicha.ResumeLayout(False)
        CType(Me.TBtnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnEliminar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnEditar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnNuevo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTab.ResumeLayout(False)
        Me.UiTabPage1.ResumeLayout(False)
        Me.UiTabPage1.PerformLayout()
        CType(Me.btnCancelar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAceptar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrupoHabitaciones.ResumeLayout(False)
        Me.GrupoHabitaciones.PerformLayout()
        Me.SplitContainer5.Panel1.ResumeLayout(False)
        Me.SplitContainer5.Panel2.ResumeLayout(False)
        Me.SplitContainer5.ResumeLayout(False)
        CType(Me.TrueDBDropdownTipHabitacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TDBGridHabitaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrueDBDropdownTipPlaza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TDBGridPlazas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KrPageCfgComedores, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KrPageCfgComedores.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.TDBGridComedores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        CType(Me.TBtnCancelarComedores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnAceptarComedores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnEliminarComedores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnEditarComedores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBtnNuevoComedores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JTabComedores, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JTabComedores.ResumeLayout(False)
        Me.UiTabPage2.ResumeLayout(False)
        Me.UiTabPage2.PerformLayout()
        CType(Me.btnCancelarComedores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAceptarComedores, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxComedores.ResumeLayout(False)
        Me.GroupBoxComedores.PerformLayout()
        Me.SplitContainer6.Panel1.ResumeLayout(False)
        Me.SplitContainer6.Panel2.ResumeLayout(False)
        Me.SplitContainer6.ResumeLayout(False)
        CType(Me.TrueDBDropdownTipEstadoMesaPuesto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TDBGridMesas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TDBGridPuestos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
