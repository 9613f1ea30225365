<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits JK_Bibliotekax_3_5.Form_Pusta

    'Formularz przesłania metodę dispose, aby wyczyścić listę składników.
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

    'Wymagane przez Projektanta formularzy systemu Windows
    Private components As System.ComponentModel.IContainer

    'UWAGA: następująca procedura jest wymagana przez Projektanta formularzy systemu Windows
    'Możesz to zmodyfikować, używając Projektanta formularzy systemu Windows.  
    'Nie należy modyfikować za pomocą edytora kodu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button_Wczytaj_Allegro = New System.Windows.Forms.Button
        Me.DGV_Aukcje = New System.Windows.Forms.DataGridView
        Me.DGV_Paczki_Pozycje = New System.Windows.Forms.DataGridView
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button_UnCheckAll = New System.Windows.Forms.Button
        Me.Button_CheckAll = New System.Windows.Forms.Button
        Me.Label_Formularzy = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button_doRO = New System.Windows.Forms.Button
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.CheckBox_SprawdzajAutomatycznie = New System.Windows.Forms.CheckBox
        Me.NumericUpDown_Interwal = New System.Windows.Forms.NumericUpDown
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Label_kolejne = New System.Windows.Forms.Label
        Me.DGV_Aukcje_Generuj = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DGV_Aukcje_IDForm = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGV_Aukcje_Nick = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGV_Aukcje_Platnosc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGV_Aukcje_StatusPlatnosci = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGV_Aukcje_Faktura = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DGV_Aukcje_Dostawa = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGV_Aukcje_Email = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGV_Aukcje_Uwagi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGV_Paczki_Pozycje_ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGV_Paczki_Pozycje_Tytul = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGV_Paczki_Pozycje_Data = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGV_Paczki_Pozycje_Ilosc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGV_Paczki_Pozycje_Wartosc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGV_Paczki_Pozycje_KodOptimy = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.DGV_Aukcje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_Paczki_Pozycje, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.NumericUpDown_Interwal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_Form_Opcje
        '
        Me._Form_Opcje.Location = New System.Drawing.Point(44, 44)
        '
        'Button_Wczytaj_Allegro
        '
        Me.Button_Wczytaj_Allegro.BackgroundImage = CType(resources.GetObject("Button_Wczytaj_Allegro.BackgroundImage"), System.Drawing.Image)
        Me.Button_Wczytaj_Allegro.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_Wczytaj_Allegro.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_Wczytaj_Allegro.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Wczytaj_Allegro.Location = New System.Drawing.Point(12, 12)
        Me.Button_Wczytaj_Allegro.Name = "Button_Wczytaj_Allegro"
        Me.Button_Wczytaj_Allegro.Size = New System.Drawing.Size(219, 47)
        Me.Button_Wczytaj_Allegro.TabIndex = 23
        Me.Button_Wczytaj_Allegro.Text = "Wczytaj z IAI shopa"
        Me.Button_Wczytaj_Allegro.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button_Wczytaj_Allegro.UseVisualStyleBackColor = True
        '
        'DGV_Aukcje
        '
        Me.DGV_Aukcje.AccessibleName = ""
        Me.DGV_Aukcje.AllowUserToAddRows = False
        Me.DGV_Aukcje.AllowUserToDeleteRows = False
        Me.DGV_Aukcje.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_Aukcje.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DGV_Aukcje.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DGV_Aukcje.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.DGV_Aukcje.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DGV_Aukcje.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.PowderBlue
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.Color.Orange
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Aukcje.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.DGV_Aukcje.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Aukcje.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DGV_Aukcje_Generuj, Me.DGV_Aukcje_IDForm, Me.DGV_Aukcje_Nick, Me.DGV_Aukcje_Platnosc, Me.DGV_Aukcje_StatusPlatnosci, Me.DGV_Aukcje_Faktura, Me.DGV_Aukcje_Dostawa, Me.DGV_Aukcje_Email, Me.DGV_Aukcje_Uwagi})
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Aukcje.DefaultCellStyle = DataGridViewCellStyle26
        Me.DGV_Aukcje.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGV_Aukcje.EnableHeadersVisualStyles = False
        Me.DGV_Aukcje.GridColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DGV_Aukcje.Location = New System.Drawing.Point(3, 25)
        Me.DGV_Aukcje.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.DGV_Aukcje.MultiSelect = False
        Me.DGV_Aukcje.Name = "DGV_Aukcje"
        Me.DGV_Aukcje.ReadOnly = True
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Aukcje.RowHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.DGV_Aukcje.RowHeadersVisible = False
        Me.DGV_Aukcje.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.Color.Black
        Me.DGV_Aukcje.RowsDefaultCellStyle = DataGridViewCellStyle28
        Me.DGV_Aukcje.RowTemplate.Height = 18
        Me.DGV_Aukcje.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Aukcje.Size = New System.Drawing.Size(897, 272)
        Me.DGV_Aukcje.TabIndex = 81
        '
        'DGV_Paczki_Pozycje
        '
        Me.DGV_Paczki_Pozycje.AccessibleName = ""
        Me.DGV_Paczki_Pozycje.AllowUserToAddRows = False
        Me.DGV_Paczki_Pozycje.AllowUserToDeleteRows = False
        Me.DGV_Paczki_Pozycje.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_Paczki_Pozycje.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DGV_Paczki_Pozycje.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DGV_Paczki_Pozycje.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.DGV_Paczki_Pozycje.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DGV_Paczki_Pozycje.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.Color.PowderBlue
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.Color.Orange
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Paczki_Pozycje.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle29
        Me.DGV_Paczki_Pozycje.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Paczki_Pozycje.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DGV_Paczki_Pozycje_ID, Me.DGV_Paczki_Pozycje_Tytul, Me.DGV_Paczki_Pozycje_Data, Me.DGV_Paczki_Pozycje_Ilosc, Me.DGV_Paczki_Pozycje_Wartosc, Me.DGV_Paczki_Pozycje_KodOptimy})
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle30.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Paczki_Pozycje.DefaultCellStyle = DataGridViewCellStyle30
        Me.DGV_Paczki_Pozycje.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGV_Paczki_Pozycje.EnableHeadersVisualStyles = False
        Me.DGV_Paczki_Pozycje.GridColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DGV_Paczki_Pozycje.Location = New System.Drawing.Point(0, 25)
        Me.DGV_Paczki_Pozycje.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.DGV_Paczki_Pozycje.MultiSelect = False
        Me.DGV_Paczki_Pozycje.Name = "DGV_Paczki_Pozycje"
        Me.DGV_Paczki_Pozycje.ReadOnly = True
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Paczki_Pozycje.RowHeadersDefaultCellStyle = DataGridViewCellStyle31
        Me.DGV_Paczki_Pozycje.RowHeadersVisible = False
        Me.DGV_Paczki_Pozycje.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.Color.Black
        Me.DGV_Paczki_Pozycje.RowsDefaultCellStyle = DataGridViewCellStyle32
        Me.DGV_Paczki_Pozycje.RowTemplate.Height = 18
        Me.DGV_Paczki_Pozycje.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Paczki_Pozycje.Size = New System.Drawing.Size(900, 143)
        Me.DGV_Paczki_Pozycje.TabIndex = 85
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button_UnCheckAll)
        Me.Panel1.Controls.Add(Me.Button_CheckAll)
        Me.Panel1.Controls.Add(Me.Label_Formularzy)
        Me.Panel1.Controls.Add(Me.DGV_Aukcje)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(900, 327)
        Me.Panel1.TabIndex = 0
        '
        'Button_UnCheckAll
        '
        Me.Button_UnCheckAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_UnCheckAll.BackgroundImage = CType(resources.GetObject("Button_UnCheckAll.BackgroundImage"), System.Drawing.Image)
        Me.Button_UnCheckAll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_UnCheckAll.Image = CType(resources.GetObject("Button_UnCheckAll.Image"), System.Drawing.Image)
        Me.Button_UnCheckAll.Location = New System.Drawing.Point(35, 301)
        Me.Button_UnCheckAll.Name = "Button_UnCheckAll"
        Me.Button_UnCheckAll.Size = New System.Drawing.Size(25, 23)
        Me.Button_UnCheckAll.TabIndex = 86
        Me.Button_UnCheckAll.UseVisualStyleBackColor = True
        '
        'Button_CheckAll
        '
        Me.Button_CheckAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_CheckAll.BackgroundImage = CType(resources.GetObject("Button_CheckAll.BackgroundImage"), System.Drawing.Image)
        Me.Button_CheckAll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CheckAll.Image = CType(resources.GetObject("Button_CheckAll.Image"), System.Drawing.Image)
        Me.Button_CheckAll.Location = New System.Drawing.Point(4, 301)
        Me.Button_CheckAll.Name = "Button_CheckAll"
        Me.Button_CheckAll.Size = New System.Drawing.Size(25, 23)
        Me.Button_CheckAll.TabIndex = 85
        Me.Button_CheckAll.UseVisualStyleBackColor = True
        '
        'Label_Formularzy
        '
        Me.Label_Formularzy.AutoSize = True
        Me.Label_Formularzy.BackColor = System.Drawing.Color.Transparent
        Me.Label_Formularzy.Location = New System.Drawing.Point(9, 9)
        Me.Label_Formularzy.Name = "Label_Formularzy"
        Me.Label_Formularzy.Size = New System.Drawing.Size(154, 13)
        Me.Label_Formularzy.TabIndex = 84
        Me.Label_Formularzy.Text = "Lista formularzy pozakupowych"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.DGV_Paczki_Pozycje)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(900, 171)
        Me.Panel2.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(3, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 13)
        Me.Label3.TabIndex = 85
        Me.Label3.Text = "Pozycje koszyka"
        '
        'Button_doRO
        '
        Me.Button_doRO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_doRO.BackgroundImage = CType(resources.GetObject("Button_doRO.BackgroundImage"), System.Drawing.Image)
        Me.Button_doRO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_doRO.Enabled = False
        Me.Button_doRO.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button_doRO.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button_doRO.Location = New System.Drawing.Point(697, 12)
        Me.Button_doRO.Name = "Button_doRO"
        Me.Button_doRO.Size = New System.Drawing.Size(219, 47)
        Me.Button_doRO.TabIndex = 87
        Me.Button_doRO.Text = "Generuj dokumenty"
        Me.Button_doRO.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_doRO.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.Location = New System.Drawing.Point(12, 65)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel2)
        Me.SplitContainer1.Size = New System.Drawing.Size(904, 510)
        Me.SplitContainer1.SplitterDistance = 331
        Me.SplitContainer1.TabIndex = 88
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'CheckBox_SprawdzajAutomatycznie
        '
        Me.CheckBox_SprawdzajAutomatycznie.AutoSize = True
        Me.CheckBox_SprawdzajAutomatycznie.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_SprawdzajAutomatycznie.Location = New System.Drawing.Point(257, 29)
        Me.CheckBox_SprawdzajAutomatycznie.Name = "CheckBox_SprawdzajAutomatycznie"
        Me.CheckBox_SprawdzajAutomatycznie.Size = New System.Drawing.Size(163, 17)
        Me.CheckBox_SprawdzajAutomatycznie.TabIndex = 91
        Me.CheckBox_SprawdzajAutomatycznie.Text = "Importuj automatycznie co [s]"
        Me.CheckBox_SprawdzajAutomatycznie.UseVisualStyleBackColor = False
        '
        'NumericUpDown_Interwal
        '
        Me.NumericUpDown_Interwal.Location = New System.Drawing.Point(426, 29)
        Me.NumericUpDown_Interwal.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDown_Interwal.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_Interwal.Name = "NumericUpDown_Interwal"
        Me.NumericUpDown_Interwal.Size = New System.Drawing.Size(68, 20)
        Me.NumericUpDown_Interwal.TabIndex = 89
        Me.NumericUpDown_Interwal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown_Interwal.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "IAIshop 2 OPT"
        Me.NotifyIcon1.Visible = True
        '
        'Label_kolejne
        '
        Me.Label_kolejne.AutoSize = True
        Me.Label_kolejne.BackColor = System.Drawing.Color.Transparent
        Me.Label_kolejne.Location = New System.Drawing.Point(500, 33)
        Me.Label_kolejne.Name = "Label_kolejne"
        Me.Label_kolejne.Size = New System.Drawing.Size(85, 13)
        Me.Label_kolejne.TabIndex = 90
        Me.Label_kolejne.Text = "kojejny import za"
        '
        'DGV_Aukcje_Generuj
        '
        Me.DGV_Aukcje_Generuj.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DGV_Aukcje_Generuj.HeaderText = "generuj"
        Me.DGV_Aukcje_Generuj.Name = "DGV_Aukcje_Generuj"
        Me.DGV_Aukcje_Generuj.ReadOnly = True
        Me.DGV_Aukcje_Generuj.Width = 54
        '
        'DGV_Aukcje_IDForm
        '
        Me.DGV_Aukcje_IDForm.HeaderText = "IDForm"
        Me.DGV_Aukcje_IDForm.Name = "DGV_Aukcje_IDForm"
        Me.DGV_Aukcje_IDForm.ReadOnly = True
        Me.DGV_Aukcje_IDForm.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DGV_Aukcje_IDForm.Visible = False
        Me.DGV_Aukcje_IDForm.Width = 52
        '
        'DGV_Aukcje_Nick
        '
        Me.DGV_Aukcje_Nick.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Aukcje_Nick.DefaultCellStyle = DataGridViewCellStyle33
        Me.DGV_Aukcje_Nick.HeaderText = "Nick"
        Me.DGV_Aukcje_Nick.Name = "DGV_Aukcje_Nick"
        Me.DGV_Aukcje_Nick.ReadOnly = True
        Me.DGV_Aukcje_Nick.Width = 57
        '
        'DGV_Aukcje_Platnosc
        '
        Me.DGV_Aukcje_Platnosc.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DGV_Aukcje_Platnosc.HeaderText = "Typ płatności"
        Me.DGV_Aukcje_Platnosc.Name = "DGV_Aukcje_Platnosc"
        Me.DGV_Aukcje_Platnosc.ReadOnly = True
        Me.DGV_Aukcje_Platnosc.Width = 109
        '
        'DGV_Aukcje_StatusPlatnosci
        '
        Me.DGV_Aukcje_StatusPlatnosci.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DGV_Aukcje_StatusPlatnosci.HeaderText = "Status"
        Me.DGV_Aukcje_StatusPlatnosci.Name = "DGV_Aukcje_StatusPlatnosci"
        Me.DGV_Aukcje_StatusPlatnosci.ReadOnly = True
        Me.DGV_Aukcje_StatusPlatnosci.Width = 67
        '
        'DGV_Aukcje_Faktura
        '
        Me.DGV_Aukcje_Faktura.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DGV_Aukcje_Faktura.HeaderText = "Faktura"
        Me.DGV_Aukcje_Faktura.Name = "DGV_Aukcje_Faktura"
        Me.DGV_Aukcje_Faktura.ReadOnly = True
        Me.DGV_Aukcje_Faktura.Width = 55
        '
        'DGV_Aukcje_Dostawa
        '
        Me.DGV_Aukcje_Dostawa.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DGV_Aukcje_Dostawa.HeaderText = "Dostawa"
        Me.DGV_Aukcje_Dostawa.Name = "DGV_Aukcje_Dostawa"
        Me.DGV_Aukcje_Dostawa.ReadOnly = True
        Me.DGV_Aukcje_Dostawa.Width = 80
        '
        'DGV_Aukcje_Email
        '
        Me.DGV_Aukcje_Email.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DGV_Aukcje_Email.HeaderText = "Email"
        Me.DGV_Aukcje_Email.Name = "DGV_Aukcje_Email"
        Me.DGV_Aukcje_Email.ReadOnly = True
        Me.DGV_Aukcje_Email.Width = 61
        '
        'DGV_Aukcje_Uwagi
        '
        Me.DGV_Aukcje_Uwagi.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DGV_Aukcje_Uwagi.HeaderText = "Uwagi do aukcji"
        Me.DGV_Aukcje_Uwagi.Name = "DGV_Aukcje_Uwagi"
        Me.DGV_Aukcje_Uwagi.ReadOnly = True
        Me.DGV_Aukcje_Uwagi.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Aukcje_Uwagi.Width = 122
        '
        'DGV_Paczki_Pozycje_ID
        '
        Me.DGV_Paczki_Pozycje_ID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DGV_Paczki_Pozycje_ID.HeaderText = "Nr aukcji"
        Me.DGV_Paczki_Pozycje_ID.Name = "DGV_Paczki_Pozycje_ID"
        Me.DGV_Paczki_Pozycje_ID.ReadOnly = True
        Me.DGV_Paczki_Pozycje_ID.Visible = False
        Me.DGV_Paczki_Pozycje_ID.Width = 63
        '
        'DGV_Paczki_Pozycje_Tytul
        '
        Me.DGV_Paczki_Pozycje_Tytul.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Paczki_Pozycje_Tytul.DefaultCellStyle = DataGridViewCellStyle34
        Me.DGV_Paczki_Pozycje_Tytul.HeaderText = "Tytuł aukcji"
        Me.DGV_Paczki_Pozycje_Tytul.Name = "DGV_Paczki_Pozycje_Tytul"
        Me.DGV_Paczki_Pozycje_Tytul.ReadOnly = True
        '
        'DGV_Paczki_Pozycje_Data
        '
        Me.DGV_Paczki_Pozycje_Data.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DGV_Paczki_Pozycje_Data.DataPropertyName = "TrN_DataDok"
        DataGridViewCellStyle35.NullValue = Nothing
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Paczki_Pozycje_Data.DefaultCellStyle = DataGridViewCellStyle35
        Me.DGV_Paczki_Pozycje_Data.HeaderText = "Data"
        Me.DGV_Paczki_Pozycje_Data.Name = "DGV_Paczki_Pozycje_Data"
        Me.DGV_Paczki_Pozycje_Data.ReadOnly = True
        Me.DGV_Paczki_Pozycje_Data.Visible = False
        Me.DGV_Paczki_Pozycje_Data.Width = 58
        '
        'DGV_Paczki_Pozycje_Ilosc
        '
        Me.DGV_Paczki_Pozycje_Ilosc.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle36.Format = "N2"
        DataGridViewCellStyle36.NullValue = "0,00"
        Me.DGV_Paczki_Pozycje_Ilosc.DefaultCellStyle = DataGridViewCellStyle36
        Me.DGV_Paczki_Pozycje_Ilosc.HeaderText = "Ilość"
        Me.DGV_Paczki_Pozycje_Ilosc.Name = "DGV_Paczki_Pozycje_Ilosc"
        Me.DGV_Paczki_Pozycje_Ilosc.ReadOnly = True
        Me.DGV_Paczki_Pozycje_Ilosc.Width = 58
        '
        'DGV_Paczki_Pozycje_Wartosc
        '
        Me.DGV_Paczki_Pozycje_Wartosc.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle37.Format = "N2"
        DataGridViewCellStyle37.NullValue = "0,00"
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Paczki_Pozycje_Wartosc.DefaultCellStyle = DataGridViewCellStyle37
        Me.DGV_Paczki_Pozycje_Wartosc.HeaderText = "Wartość"
        Me.DGV_Paczki_Pozycje_Wartosc.Name = "DGV_Paczki_Pozycje_Wartosc"
        Me.DGV_Paczki_Pozycje_Wartosc.ReadOnly = True
        Me.DGV_Paczki_Pozycje_Wartosc.Width = 78
        '
        'DGV_Paczki_Pozycje_KodOptimy
        '
        Me.DGV_Paczki_Pozycje_KodOptimy.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Paczki_Pozycje_KodOptimy.DefaultCellStyle = DataGridViewCellStyle38
        Me.DGV_Paczki_Pozycje_KodOptimy.HeaderText = "Kod w Optimie"
        Me.DGV_Paczki_Pozycje_KodOptimy.Name = "DGV_Paczki_Pozycje_KodOptimy"
        Me.DGV_Paczki_Pozycje_KodOptimy.ReadOnly = True
        Me.DGV_Paczki_Pozycje_KodOptimy.Width = 112
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(928, 607)
        Me.Controls.Add(Me.CheckBox_SprawdzajAutomatycznie)
        Me.Controls.Add(Me.NumericUpDown_Interwal)
        Me.Controls.Add(Me.Label_kolejne)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Button_doRO)
        Me.Controls.Add(Me.Button_Wczytaj_Allegro)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(936, 634)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.Controls.SetChildIndex(Me.Button_Wczytaj_Allegro, 0)
        Me.Controls.SetChildIndex(Me.Button_doRO, 0)
        Me.Controls.SetChildIndex(Me.SplitContainer1, 0)
        Me.Controls.SetChildIndex(Me.Label_kolejne, 0)
        Me.Controls.SetChildIndex(Me.NumericUpDown_Interwal, 0)
        Me.Controls.SetChildIndex(Me.CheckBox_SprawdzajAutomatycznie, 0)
        CType(Me.DGV_Aukcje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_Paczki_Pozycje, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.NumericUpDown_Interwal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button_Wczytaj_Allegro As System.Windows.Forms.Button
    Public WithEvents DGV_Aukcje As System.Windows.Forms.DataGridView
    Public WithEvents DGV_Paczki_Pozycje As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label_Formularzy As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button_doRO As System.Windows.Forms.Button
    Friend WithEvents DGV_Aukcje_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_Aukcje_DATA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_Aukcje_Tytul As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_Aukcje_Ilosc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Button_UnCheckAll As System.Windows.Forms.Button
    Friend WithEvents Button_CheckAll As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents CheckBox_SprawdzajAutomatycznie As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown_Interwal As System.Windows.Forms.NumericUpDown
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents Label_kolejne As System.Windows.Forms.Label
    Friend WithEvents DGV_Aukcje_Generuj As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DGV_Aukcje_IDForm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_Aukcje_Nick As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_Aukcje_Platnosc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_Aukcje_StatusPlatnosci As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_Aukcje_Faktura As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DGV_Aukcje_Dostawa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_Aukcje_Email As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_Aukcje_Uwagi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_Paczki_Pozycje_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_Paczki_Pozycje_Tytul As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_Paczki_Pozycje_Data As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_Paczki_Pozycje_Ilosc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_Paczki_Pozycje_Wartosc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV_Paczki_Pozycje_KodOptimy As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
