''' <summary>
''' Switches the visible captions of MainForm's tabs, menu items, buttons, group boxes, labels and
''' radio buttons between English, Spanish and Romanian. Each public sub writes fixed strings to the
''' same twenty-one control properties in the same order, so whichever sub runs last fully decides
''' the text and no earlier choice survives. Nothing about the chosen language is stored here, so
''' the caller has to invoke a sub again whenever the captions must be restored.
''' </summary>
Module LanguageMod
    'English
    Public Sub English()
        ' Tab pages are reached by position, not by name, so index 0 must stay the photos page and
        ' index 1 the settings page; with fewer than two pages this indexing throws
        ' ArgumentOutOfRangeException.
        MainForm.tabCtrl.TabPages(0).Text = "Photos"
        MainForm.tabCtrl.TabPages(1).Text = "Settings"
        MainForm.btnAdd.Text = "Add"
        MainForm.FilesToolStripMenuItem.Text = "Files"
        MainForm.FolderToolStripMenuItem.Text = "Folder"
        MainForm.btnStartSlide.Text = "Start Slideshow"
        MainForm.groupLanguage.Text = "Language"
        MainForm.lblChoose.Text = "Choose:"
        MainForm.groupApperance.Text = "Appearance:"
        MainForm.lblBackColor.Text = "Background Color:"
        MainForm.lblStatusFont.Text = "Status Font:"
        MainForm.lblStatusColor.Text = "Status Color:"
        MainForm.groupDefaultIntervals.Text = "Default Intervals"
        MainForm.lblFast.Text = "Fast:"
        MainForm.lblMedium.Text = "Medium:"
        MainForm.lblSlow.Text = "Slow:"
        MainForm.groupSizeMode.Text = "Size Mode"
        ' The four size-mode radio buttons only get new captions here; which one is checked is
        ' left unchanged.
        MainForm.radNormal.Text = "Normal"
        MainForm.radStretch.Text = "Stretch"
        MainForm.radZoom.Text = "Zoom"
        MainForm.radManual.Text = "Manual"
    End Sub

    'Spanish
    Public Sub Spanish()
        ' Keeps the same property list and order as English, so a control added to one language
        ' sub must be added to all three or it keeps whatever text was set before.
        MainForm.tabCtrl.TabPages(0).Text = "Fotos"
        MainForm.tabCtrl.TabPages(1).Text = "Configuración"
        MainForm.btnAdd.Text = "Añadir"
        MainForm.FilesToolStripMenuItem.Text = "Archivos"
        MainForm.FolderToolStripMenuItem.Text = "Carpeta"
        MainForm.btnStartSlide.Text = "Iniciar presentación"
        MainForm.groupLanguage.Text = "Idioma"
        MainForm.lblChoose.Text = "Elegir:"
        MainForm.groupApperance.Text = "Apariencia:"
        MainForm.lblBackColor.Text = "Color de fondo:"
        MainForm.lblStatusFont.Text = "Estado de fuentes:"
        MainForm.lblStatusColor.Text = "Color Estado:"
        MainForm.groupDefaultIntervals.Text = "Intervalos predeterminados"
        MainForm.lblFast.Text = "Rápido:"
        MainForm.lblMedium.Text = "Medio:"
        MainForm.lblSlow.Text = "Despacio:"
        MainForm.groupSizeMode.Text = "Modo de tamaño"
        MainForm.radNormal.Text = "Normal"
        MainForm.radStretch.Text = "Estirar"
        MainForm.radZoom.Text = "Enfocar"
        MainForm.radManual.Text = "Manual"
    End Sub

    'Romanian
    Public Sub Romanian()
        ' Some Romanian captions below repeat the English strings, so switching between these two
        ' leaves those controls unchanged.
        MainForm.tabCtrl.TabPages(0).Text = "Poze"
        MainForm.tabCtrl.TabPages(1).Text = "Setari"
        MainForm.btnAdd.Text = "Adauga"
        MainForm.FilesToolStripMenuItem.Text = "Fisiere"
        MainForm.FolderToolStripMenuItem.Text = "Dosar"
        MainForm.btnStartSlide.Text = "Start Slideshow"
        MainForm.groupLanguage.Text = "Limba"
        MainForm.lblChoose.Text = "Alege:"
        MainForm.groupApperance.Text = "Aspect:"
        MainForm.lblBackColor.Text = "Culoare fundal:"
        MainForm.lblStatusFont.Text = "Status Font:"
        MainForm.lblStatusColor.Text = "Culoare Status:"
        MainForm.groupDefaultIntervals.Text = "Intervale implicite"
        MainForm.lblFast.Text = "Repede:"
        MainForm.lblMedium.Text = "Medium:"
        MainForm.lblSlow.Text = "Usor:"
        MainForm.groupSizeMode.Text = "Mod de dimensiune"
        MainForm.radNormal.Text = "Normal"
        MainForm.radStretch.Text = "Intinde"
        MainForm.radZoom.Text = "Zoom"
        MainForm.radManual.Text = "Manual"
    End Sub
End Module
