<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MenuMdi
    Inherits PREMenuMDI.MenuMDI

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MenuMdi))
        CType(Me.krHorizontal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krHorizontal.SuspendLayout()
        CType(Me.krBotonesMDI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krBotonesMDI.SuspendLayout()
        CType(Me.NavBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'krHorizontal
        '
        Me.krHorizontal.Bar.BarFirstItemInset = 2
        Me.krHorizontal.Bar.BarMinimumHeight = 20
        Me.krHorizontal.Bar.ItemMinimumSize = New System.Drawing.Size(20, 30)
        Me.krHorizontal.Button.ButtonDisplayLogic = Global.ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.Context
        Me.krHorizontal.Button.CloseButton.UniqueName = "09AC80F217444DF409AC80F217444DF4"
        Me.krHorizontal.Button.CloseButtonAction = Global.ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.krHorizontal.Button.CloseButtonDisplay = Global.ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.krHorizontal.Button.ContextButton.UniqueName = "DD1FB6F1A9DD4E07DD1FB6F1A9DD4E07"
        Me.krHorizontal.Button.NextButton.UniqueName = "66C3BC57A93B4B5E66C3BC57A93B4B5E"
        Me.krHorizontal.Button.PreviousButton.UniqueName = "C6ECAA829FBF437FC6ECAA829FBF437F"
        Me.krHorizontal.StateNormal.Panel.Color1 = System.Drawing.Color.CornflowerBlue
        Me.krHorizontal.StateNormal.Panel.Color2 = System.Drawing.Color.WhiteSmoke
        Me.krHorizontal.StateNormal.Panel.ColorStyle = CType(11, Global.ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        '
        'krBotonesMDI
        '
        Me.krBotonesMDI.Bar.BarFirstItemInset = 2
        Me.krBotonesMDI.Bar.BarMinimumHeight = 20
        Me.krBotonesMDI.Bar.ItemMinimumSize = New System.Drawing.Size(20, 30)
        Me.krBotonesMDI.Button.ButtonDisplayLogic = Global.ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.krBotonesMDI.Button.CloseButton.UniqueName = "09AC80F217444DF409AC80F217444DF4"
        Me.krBotonesMDI.Button.CloseButtonAction = Global.ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.krBotonesMDI.Button.CloseButtonDisplay = Global.ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.krBotonesMDI.Button.ContextButton.UniqueName = "DD1FB6F1A9DD4E07DD1FB6F1A9DD4E07"
        Me.krBotonesMDI.Button.NextButton.UniqueName = "66C3BC57A93B4B5E66C3BC57A93B4B5E"
        Me.krBotonesMDI.Button.PreviousButton.UniqueName = "C6ECAA829FBF437FC6ECAA829FBF437F"
        Me.krBotonesMDI.Group.GroupBackStyle = CType(30, Global.ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.krBotonesMDI.Group.GroupBorderStyle = CType(28, Global.ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.krBotonesMDI.Panel.PanelBackStyle = CType(4, Global.ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.krBotonesMDI.StateNormal.Panel.Color1 = System.Drawing.Color.WhiteSmoke
        Me.krBotonesMDI.StateNormal.Panel.Color2 = System.Drawing.Color.WhiteSmoke
        Me.krBotonesMDI.StateNormal.Panel.ColorStyle = CType(11, Global.ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.krBotonesMDI.StatePressed.Tab.Back.Draw = Global.ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.krBotonesMDI.StatePressed.Tab.Back.GraphicsHint = Global.ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.Inherit
        Me.krBotonesMDI.StatePressed.Tab.Back.ImageStyle = CType(10, Global.ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.krBotonesMDI.StatePressed.Tab.Border.Draw = Global.ComponentFactory.Krypton.Toolkit.InheritBool.[False]
        Me.krBotonesMDI.StatePressed.Tab.Border.DrawBorders = CType((((Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
                    Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.krBotonesMDI.StatePressed.Tab.Border.GraphicsHint = Global.ComponentFactory.Krypton.Toolkit.PaletteGraphicsHint.Inherit
        Me.krBotonesMDI.StatePressed.Tab.Border.ImageStyle = CType(10, Global.ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.krBotonesMDI.StateSelected.CheckButton.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.krBotonesMDI.StateSelected.CheckButton.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.krBotonesMDI.StateSelected.CheckButton.Back.ColorStyle = CType(27, Global.ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.krBotonesMDI.StateSelected.CheckButton.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.krBotonesMDI.StateSelected.CheckButton.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(161, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.krBotonesMDI.StateSelected.CheckButton.Border.DrawBorders = CType((((Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
                    Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.krBotonesMDI.StateSelected.Tab.Border.ColorAngle = 0.0!
        Me.krBotonesMDI.StateSelected.Tab.Border.DrawBorders = CType((((Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
                    Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.krBotonesMDI.StateSelected.Tab.Border.Width = 0
        '
        'NavBar
        '
        Me.NavBar.OptionsNavPane.ExpandedWidth = 115
        '
        'MenuMdi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(792, 582)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MenuMdi"
        Me.Text = "Gestión Ventura"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.krHorizontal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krHorizontal.ResumeLayout(False)
        CType(Me.krBotonesMDI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krBotonesMDI.ResumeLayout(False)
        CType(Me.NavBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
