Partial Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart4()

        Me.GroupBox20.Controls.Add(Me.lblIlośćMiesięcyDoŚredniejZasiłek)
        Me.GroupBox20.Controls.Add(Me.lblPodstawaZasiłek)
        Me.GroupBox20.Controls.Add(Me.lblSumaZasiłekStałychZmiennych)
        Me.GroupBox20.Location = New System.Drawing.Point(421, 1)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(156, 112)
        Me.GroupBox20.TabIndex = 112
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Zasiłek"
        '
        'lblIlośćMiesięcyDoŚredniejZasiłek
        '
        Me.lblIlośćMiesięcyDoŚredniejZasiłek.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIlośćMiesięcyDoŚredniejZasiłek.Location = New System.Drawing.Point(47, 45)
        Me.lblIlośćMiesięcyDoŚredniejZasiłek.Name = "lblIlośćMiesięcyDoŚredniejZasiłek"
        Me.lblIlośćMiesięcyDoŚredniejZasiłek.Size = New System.Drawing.Size(85, 22)
        Me.lblIlośćMiesięcyDoŚredniejZasiłek.TabIndex = 113
        Me.lblIlośćMiesięcyDoŚredniejZasiłek.Text = "0"
        Me.lblIlośćMiesięcyDoŚredniejZasiłek.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaZasiłek
        '
        Me.lblPodstawaZasiłek.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaZasiłek.Location = New System.Drawing.Point(47, 84)
        Me.lblPodstawaZasiłek.Name = "lblPodstawaZasiłek"
        Me.lblPodstawaZasiłek.Size = New System.Drawing.Size(85, 22)
        Me.lblPodstawaZasiłek.TabIndex = 111
        Me.lblPodstawaZasiłek.Text = "0,00"
        Me.lblPodstawaZasiłek.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSumaZasiłekStałychZmiennych
        '
        Me.lblSumaZasiłekStałychZmiennych.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaZasiłekStałychZmiennych.Location = New System.Drawing.Point(47, 20)
        Me.lblSumaZasiłekStałychZmiennych.Name = "lblSumaZasiłekStałychZmiennych"
        Me.lblSumaZasiłekStałychZmiennych.Size = New System.Drawing.Size(85, 22)
        Me.lblSumaZasiłekStałychZmiennych.TabIndex = 112
        Me.lblSumaZasiłekStałychZmiennych.Text = "0,00"
        Me.lblSumaZasiłekStałychZmiennych.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabKwartalne
        '
        Me.tabKwartalne.BackColor = System.Drawing.Color.Bisque
        Me.tabKwartalne.Controls.Add(Me.GroupBox23)
        Me.tabKwartalne.Controls.Add(Me.Label71)
        Me.tabKwartalne.Controls.Add(Me.lblRokRozliczeniowyKwartalny)
        Me.tabKwartalne.Controls.Add(Me.lblMiesiącRozliczeniowyKwartalny)
        Me.tabKwartalne.Controls.Add(Me.Label79)
        Me.tabKwartalne.Controls.Add(Me.btnSkładnikiKwartalne)
        Me.tabKwartalne.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tabKwartalne.Location = New System.Drawing.Point(4, 24)
        Me.tabKwartalne.Name = "tabKwartalne"
        Me.tabKwartalne.Padding = New System.Windows.Forms.Padding(3)
        Me.tabKwartalne.Size = New System.Drawing.Size(589, 172)
        Me.tabKwartalne.TabIndex = 1
        Me.tabKwartalne.Text = "Składniki kwartalne"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.GroupBox24)
        Me.GroupBox23.Controls.Add(Me.Label93)
        Me.GroupBox23.Controls.Add(Me.Label94)
        Me.GroupBox23.Controls.Add(Me.GroupBox25)
        Me.GroupBox23.Controls.Add(Me.Label98)
        Me.GroupBox23.Controls.Add(Me.GroupBox26)
        Me.GroupBox23.Location = New System.Drawing.Point(6, 59)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(577, 113)
        Me.GroupBox23.TabIndex = 112
        Me.GroupBox23.TabStop = False
        '
        'GroupBox24
        '
        Me.GroupBox24.Location = New System.Drawing.Point(0, 73)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(577, 10)
        Me.GroupBox24.TabIndex = 111
        Me.GroupBox24.TabStop = False
        '
        'Label93
        '
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label93.Location = New System.Drawing.Point(5, 85)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(254, 22)
        Me.Label93.TabIndex = 96
        Me.Label93.Text = "Podstawa świadczeń - składniki kwartalne:"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label94
        '
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label94.Location = New System.Drawing.Point(84, 46)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(175, 22)
        Me.Label94.TabIndex = 103
        Me.Label94.Text = "Ilość miesięcy do średniej:"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.lblIlośćMiesięcyDoŚredniejKwartalnaWynagrodzenia)
        Me.GroupBox25.Controls.Add(Me.lblKwartalnaPodstawaŚwiadczeńWynagrodzenia)
        Me.GroupBox25.Controls.Add(Me.lblSumaskładnikówKwartalnychWynagrodzenia)
        Me.GroupBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox25.Location = New System.Drawing.Point(265, 1)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(156, 112)
        Me.GroupBox25.TabIndex = 111
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Wynagrodzenie"
        '
        'lblIlośćMiesięcyDoŚredniejKwartalnaWynagrodzenia
        '
        Me.lblIlośćMiesięcyDoŚredniejKwartalnaWynagrodzenia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIlośćMiesięcyDoŚredniejKwartalnaWynagrodzenia.Location = New System.Drawing.Point(50, 45)
        Me.lblIlośćMiesięcyDoŚredniejKwartalnaWynagrodzenia.Name = "lblIlośćMiesięcyDoŚredniejKwartalnaWynagrodzenia"
        Me.lblIlośćMiesięcyDoŚredniejKwartalnaWynagrodzenia.Size = New System.Drawing.Size(85, 22)
        Me.lblIlośćMiesięcyDoŚredniejKwartalnaWynagrodzenia.TabIndex = 110
        Me.lblIlośćMiesięcyDoŚredniejKwartalnaWynagrodzenia.Text = "0"
        Me.lblIlośćMiesięcyDoŚredniejKwartalnaWynagrodzenia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKwartalnaPodstawaŚwiadczeńWynagrodzenia
        '
        Me.lblKwartalnaPodstawaŚwiadczeńWynagrodzenia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKwartalnaPodstawaŚwiadczeńWynagrodzenia.Location = New System.Drawing.Point(50, 84)
        Me.lblKwartalnaPodstawaŚwiadczeńWynagrodzenia.Name = "lblKwartalnaPodstawaŚwiadczeńWynagrodzenia"
        Me.lblKwartalnaPodstawaŚwiadczeńWynagrodzenia.Size = New System.Drawing.Size(85, 22)
        Me.lblKwartalnaPodstawaŚwiadczeńWynagrodzenia.TabIndex = 98
        Me.lblKwartalnaPodstawaŚwiadczeńWynagrodzenia.Text = "0,00"
        Me.lblKwartalnaPodstawaŚwiadczeńWynagrodzenia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSumaskładnikówKwartalnychWynagrodzenia
        '
        Me.lblSumaskładnikówKwartalnychWynagrodzenia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaskładnikówKwartalnychWynagrodzenia.Location = New System.Drawing.Point(50, 20)
        Me.lblSumaskładnikówKwartalnychWynagrodzenia.Name = "lblSumaskładnikówKwartalnychWynagrodzenia"
        Me.lblSumaskładnikówKwartalnychWynagrodzenia.Size = New System.Drawing.Size(85, 22)
        Me.lblSumaskładnikówKwartalnychWynagrodzenia.TabIndex = 99
        Me.lblSumaskładnikówKwartalnychWynagrodzenia.Text = "0,00"
        Me.lblSumaskładnikówKwartalnychWynagrodzenia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label98
        '
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label98.Location = New System.Drawing.Point(10, 21)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(249, 22)
        Me.Label98.TabIndex = 102
        Me.Label98.Text = "Suma składników kwartalnych:"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.lblIlośćMiesięcyDoŚredniejKwartalnaZasiłki)
        Me.GroupBox26.Controls.Add(Me.lblKwartalnaPodstawaŚwiadczeńZasiłki)
        Me.GroupBox26.Controls.Add(Me.lblSumaSkładnikówKwartalnychZasiłki)
        Me.GroupBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox26.Location = New System.Drawing.Point(421, 1)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(156, 112)
        Me.GroupBox26.TabIndex = 112
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Zasiłek"
        '
        'lblIlośćMiesięcyDoŚredniejKwartalnaZasiłki
        '
        Me.lblIlośćMiesięcyDoŚredniejKwartalnaZasiłki.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIlośćMiesięcyDoŚredniejKwartalnaZasiłki.Location = New System.Drawing.Point(47, 45)
        Me.lblIlośćMiesięcyDoŚredniejKwartalnaZasiłki.Name = "lblIlośćMiesięcyDoŚredniejKwartalnaZasiłki"
        Me.lblIlośćMiesięcyDoŚredniejKwartalnaZasiłki.Size = New System.Drawing.Size(85, 22)
        Me.lblIlośćMiesięcyDoŚredniejKwartalnaZasiłki.TabIndex = 113
        Me.lblIlośćMiesięcyDoŚredniejKwartalnaZasiłki.Text = "0"
        Me.lblIlośćMiesięcyDoŚredniejKwartalnaZasiłki.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKwartalnaPodstawaŚwiadczeńZasiłki
        '
        Me.lblKwartalnaPodstawaŚwiadczeńZasiłki.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKwartalnaPodstawaŚwiadczeńZasiłki.Location = New System.Drawing.Point(47, 84)
        Me.lblKwartalnaPodstawaŚwiadczeńZasiłki.Name = "lblKwartalnaPodstawaŚwiadczeńZasiłki"
        Me.lblKwartalnaPodstawaŚwiadczeńZasiłki.Size = New System.Drawing.Size(85, 22)
        Me.lblKwartalnaPodstawaŚwiadczeńZasiłki.TabIndex = 111
        Me.lblKwartalnaPodstawaŚwiadczeńZasiłki.Text = "0,00"
        Me.lblKwartalnaPodstawaŚwiadczeńZasiłki.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSumaSkładnikówKwartalnychZasiłki
        '
        Me.lblSumaSkładnikówKwartalnychZasiłki.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaSkładnikówKwartalnychZasiłki.Location = New System.Drawing.Point(47, 20)
        Me.lblSumaSkładnikówKwartalnychZasiłki.Name = "lblSumaSkładnikówKwartalnychZasiłki"
        Me.lblSumaSkładnikówKwartalnychZasiłki.Size = New System.Drawing.Size(85, 22)
        Me.lblSumaSkładnikówKwartalnychZasiłki.TabIndex = 112
        Me.lblSumaSkładnikówKwartalnychZasiłki.Text = "0,00"
        Me.lblSumaSkładnikówKwartalnychZasiłki.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label71.Location = New System.Drawing.Point(36, 34)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(116, 22)
        Me.Label71.TabIndex = 99
        Me.Label71.Text = "Rok rozliczeniowy:"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRokRozliczeniowyKwartalny
        '
        Me.lblRokRozliczeniowyKwartalny.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblRokRozliczeniowyKwartalny.Location = New System.Drawing.Point(205, 34)
        Me.lblRokRozliczeniowyKwartalny.Name = "lblRokRozliczeniowyKwartalny"
        Me.lblRokRozliczeniowyKwartalny.Size = New System.Drawing.Size(41, 22)
        Me.lblRokRozliczeniowyKwartalny.TabIndex = 98
        Me.lblRokRozliczeniowyKwartalny.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMiesiącRozliczeniowyKwartalny
        '
        Me.lblMiesiącRozliczeniowyKwartalny.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMiesiącRozliczeniowyKwartalny.Location = New System.Drawing.Point(158, 11)
        Me.lblMiesiącRozliczeniowyKwartalny.Name = "lblMiesiącRozliczeniowyKwartalny"
        Me.lblMiesiącRozliczeniowyKwartalny.Size = New System.Drawing.Size(88, 22)
        Me.lblMiesiącRozliczeniowyKwartalny.TabIndex = 97
        Me.lblMiesiącRozliczeniowyKwartalny.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label79.Location = New System.Drawing.Point(13, 11)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(139, 22)
        Me.Label79.TabIndex = 96
        Me.Label79.Text = "Miesiąc rozliczeniowy:"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnSkładnikiKwartalne
        '
        Me.btnSkładnikiKwartalne.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnSkładnikiKwartalne.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btnSkładnikiKwartalne.Location = New System.Drawing.Point(308, 18)
        Me.btnSkładnikiKwartalne.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSkładnikiKwartalne.Name = "btnSkładnikiKwartalne"
        Me.btnSkładnikiKwartalne.Size = New System.Drawing.Size(265, 31)
        Me.btnSkładnikiKwartalne.TabIndex = 92
        Me.btnSkładnikiKwartalne.Text = "Wprowadź dane składników kwartalnych"
        Me.btnSkładnikiKwartalne.UseVisualStyleBackColor = True
        '
        'tabRoczne
        '
        Me.tabRoczne.BackColor = System.Drawing.Color.Bisque
        Me.tabRoczne.Controls.Add(Me.GroupBox29)
        Me.tabRoczne.Controls.Add(Me.Label80)
        Me.tabRoczne.Controls.Add(Me.lblRokRozliczeniowyRoczny)
        Me.tabRoczne.Controls.Add(Me.lblMiesiącRozliczeniowyRoczny)
        Me.tabRoczne.Controls.Add(Me.Label83)
        Me.tabRoczne.Controls.Add(Me.btnSkładnikiRoczne)
        Me.tabRoczne.Location = New System.Drawing.Point(4, 24)
        Me.tabRoczne.Name = "tabRoczne"
        Me.tabRoczne.Padding = New System.Windows.Forms.Padding(3)
        Me.tabRoczne.Size = New System.Drawing.Size(589, 172)
        Me.tabRoczne.TabIndex = 2
        Me.tabRoczne.Text = "Składniki roczne"
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.GroupBox30)
        Me.GroupBox29.Controls.Add(Me.Label73)
        Me.GroupBox29.Controls.Add(Me.Label78)
        Me.GroupBox29.Controls.Add(Me.GroupBox31)
        Me.GroupBox29.Controls.Add(Me.Label97)
        Me.GroupBox29.Controls.Add(Me.GroupBox32)
        Me.GroupBox29.Location = New System.Drawing.Point(6, 59)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(577, 113)
        Me.GroupBox29.TabIndex = 113
        Me.GroupBox29.TabStop = False
        '
        'GroupBox30
        '
        Me.GroupBox30.Location = New System.Drawing.Point(0, 73)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(577, 10)
        Me.GroupBox30.TabIndex = 111
        Me.GroupBox30.TabStop = False
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label73.Location = New System.Drawing.Point(5, 85)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(254, 22)
        Me.Label73.TabIndex = 96
        Me.Label73.Text = "Podstawa świadczeń - składniki roczne:"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label78.Location = New System.Drawing.Point(84, 46)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(175, 22)
        Me.Label78.TabIndex = 103
        Me.Label78.Text = "Ilość miesięcy do średniej:"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.lblIlośćMiesięcyDoŚredniejRoczneWynagrodzenia)
        Me.GroupBox31.Controls.Add(Me.lblRocznaPodstawaŚwiadczeńWynagrodzenia)
        Me.GroupBox31.Controls.Add(Me.lblSumaSkładnikówRocznychWynagrodzenia)
        Me.GroupBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox31.Location = New System.Drawing.Point(265, 1)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(156, 112)
        Me.GroupBox31.TabIndex = 111
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Wynagrodzenie"
        '
        'lblIlośćMiesięcyDoŚredniejRoczneWynagrodzenia
        '
        Me.lblIlośćMiesięcyDoŚredniejRoczneWynagrodzenia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIlośćMiesięcyDoŚredniejRoczneWynagrodzenia.Location = New System.Drawing.Point(50, 45)
        Me.lblIlośćMiesięcyDoŚredniejRoczneWynagrodzenia.Name = "lblIlośćMiesięcyDoŚredniejRoczneWynagrodzenia"
        Me.lblIlośćMiesięcyDoŚredniejRoczneWynagrodzenia.Size = New System.Drawing.Size(85, 22)
        Me.lblIlośćMiesięcyDoŚredniejRoczneWynagrodzenia.TabIndex = 110
        Me.lblIlośćMiesięcyDoŚredniejRoczneWynagrodzenia.Text = "0"
        Me.lblIlośćMiesięcyDoŚredniejRoczneWynagrodzenia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRocznaPodstawaŚwiadczeńWynagrodzenia
        '
        Me.lblRocznaPodstawaŚwiadczeńWynagrodzenia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblRocznaPodstawaŚwiadczeńWynagrodzenia.Location = New System.Drawing.Point(50, 84)
        Me.lblRocznaPodstawaŚwiadczeńWynagrodzenia.Name = "lblRocznaPodstawaŚwiadczeńWynagrodzenia"
        Me.lblRocznaPodstawaŚwiadczeńWynagrodzenia.Size = New System.Drawing.Size(85, 22)
        Me.lblRocznaPodstawaŚwiadczeńWynagrodzenia.TabIndex = 98
        Me.lblRocznaPodstawaŚwiadczeńWynagrodzenia.Text = "0,00"
        Me.lblRocznaPodstawaŚwiadczeńWynagrodzenia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSumaSkładnikówRocznychWynagrodzenia
        '
        Me.lblSumaSkładnikówRocznychWynagrodzenia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaSkładnikówRocznychWynagrodzenia.Location = New System.Drawing.Point(50, 20)
        Me.lblSumaSkładnikówRocznychWynagrodzenia.Name = "lblSumaSkładnikówRocznychWynagrodzenia"
        Me.lblSumaSkładnikówRocznychWynagrodzenia.Size = New System.Drawing.Size(85, 22)
        Me.lblSumaSkładnikówRocznychWynagrodzenia.TabIndex = 99
        Me.lblSumaSkładnikówRocznychWynagrodzenia.Text = "0,00"
        Me.lblSumaSkładnikówRocznychWynagrodzenia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label97.Location = New System.Drawing.Point(10, 21)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(249, 22)
        Me.Label97.TabIndex = 102
        Me.Label97.Text = "Suma składników rocznych:"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.lblIlośćMiesięcyDoŚredniejRoczneZasiłek)
        Me.GroupBox32.Controls.Add(Me.lblRocznaPodstawaŚwiadczeńZasiłki)
        Me.GroupBox32.Controls.Add(Me.lblSumaSkładnikówRocznychZasiłek)
        Me.GroupBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox32.Location = New System.Drawing.Point(421, 1)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(156, 112)
        Me.GroupBox32.TabIndex = 112
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Zasiłek"
        '
        'lblIlośćMiesięcyDoŚredniejRoczneZasiłek
        '
        Me.lblIlośćMiesięcyDoŚredniejRoczneZasiłek.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIlośćMiesięcyDoŚredniejRoczneZasiłek.Location = New System.Drawing.Point(47, 45)
        Me.lblIlośćMiesięcyDoŚredniejRoczneZasiłek.Name = "lblIlośćMiesięcyDoŚredniejRoczneZasiłek"
        Me.lblIlośćMiesięcyDoŚredniejRoczneZasiłek.Size = New System.Drawing.Size(85, 22)
        Me.lblIlośćMiesięcyDoŚredniejRoczneZasiłek.TabIndex = 113
        Me.lblIlośćMiesięcyDoŚredniejRoczneZasiłek.Text = "0"
        Me.lblIlośćMiesięcyDoŚredniejRoczneZasiłek.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRocznaPodstawaŚwiadczeńZasiłki
        '
        Me.lblRocznaPodstawaŚwiadczeńZasiłki.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblRocznaPodstawaŚwiadczeńZasiłki.Location = New System.Drawing.Point(47, 84)
        Me.lblRocznaPodstawaŚwiadczeńZasiłki.Name = "lblRocznaPodstawaŚwiadczeńZasiłki"
        Me.lblRocznaPodstawaŚwiadczeńZasiłki.Size = New System.Drawing.Size(85, 22)
        Me.lblRocznaPodstawaŚwiadczeńZasiłki.TabIndex = 111
        Me.lblRocznaPodstawaŚwiadczeńZasiłki.Text = "0,00"
        Me.lblRocznaPodstawaŚwiadczeńZasiłki.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSumaSkładnikówRocznychZasiłek
        '
        Me.lblSumaSkładnikówRocznychZasiłek.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaSkładnikówRocznychZasiłek.Location = New System.Drawing.Point(47, 20)
        Me.lblSumaSkładnikówRocznychZasiłek.Name = "lblSumaSkładnikówRocznychZasiłek"
        Me.lblSumaSkładnikówRocznychZasiłek.Size = New System.Drawing.Size(85, 22)
        Me.lblSumaSkładnikówRocznychZasiłek.TabIndex = 112
        Me.lblSumaSkładnikówRocznychZasiłek.Text = "0,00"
        Me.lblSumaSkładnikówRocznychZasiłek.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label80.Location = New System.Drawing.Point(36, 34)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(116, 22)
        Me.Label80.TabIndex = 103
        Me.Label80.Text = "Rok rozliczeniowy:"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRokRozliczeniowyRoczny
        '
        Me.lblRokRozliczeniowyRoczny.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblRokRozliczeniowyRoczny.Location = New System.Drawing.Point(205, 34)
        Me.lblRokRozliczeniowyRoczny.Name = "lblRokRozliczeniowyRoczny"
        Me.lblRokRozliczeniowyRoczny.Size = New System.Drawing.Size(41, 22)
        Me.lblRokRozliczeniowyRoczny.TabIndex = 102
        Me.lblRokRozliczeniowyRoczny.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMiesiącRozliczeniowyRoczny
        '
        Me.lblMiesiącRozliczeniowyRoczny.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMiesiącRozliczeniowyRoczny.Location = New System.Drawing.Point(158, 11)
        Me.lblMiesiącRozliczeniowyRoczny.Name = "lblMiesiącRozliczeniowyRoczny"
        Me.lblMiesiącRozliczeniowyRoczny.Size = New System.Drawing.Size(88, 22)
        Me.lblMiesiącRozliczeniowyRoczny.TabIndex = 101
        Me.lblMiesiącRozliczeniowyRoczny.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label83.Location = New System.Drawing.Point(13, 11)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(139, 22)
        Me.Label83.TabIndex = 100
        Me.Label83.Text = "Miesiąc rozliczeniowy:"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnSkładnikiRoczne
        '
        Me.btnSkładnikiRoczne.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnSkładnikiRoczne.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btnSkładnikiRoczne.Location = New System.Drawing.Point(308, 18)
        Me.btnSkładnikiRoczne.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSkładnikiRoczne.Name = "btnSkładnikiRoczne"
        Me.btnSkładnikiRoczne.Size = New System.Drawing.Size(265, 31)
        Me.btnSkładnikiRoczne.TabIndex = 92
        Me.btnSkładnikiRoczne.Text = "Wprowadź dane składników rocznych"
        Me.btnSkładnikiRoczne.UseVisualStyleBackColor = True
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.lblSumaPodstawaZasiłek)
        Me.GroupBox27.Controls.Add(Me.GroupBox28)
        Me.GroupBox27.Location = New System.Drawing.Point(276, 505)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(311, 38)
        Me.GroupBox27.TabIndex = 112
        Me.GroupBox27.TabStop = False
        '
        'lblSumaPodstawaZasiłek
        '
        Me.lblSumaPodstawaZasiłek.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaPodstawaZasiłek.Location = New System.Drawing.Point(202, 13)
        Me.lblSumaPodstawaZasiłek.Name = "lblSumaPodstawaZasiłek"
        Me.lblSumaPodstawaZasiłek.Size = New System.Drawing.Size(85, 22)
        Me.lblSumaPodstawaZasiłek.TabIndex = 117
        Me.lblSumaPodstawaZasiłek.Text = "0,00"
        Me.lblSumaPodstawaZasiłek.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.lblSumaPodstawaWynagrodzenie)
        Me.GroupBox28.Location = New System.Drawing.Point(0, 3)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(155, 35)
        Me.GroupBox28.TabIndex = 113
        Me.GroupBox28.TabStop = False
        '
        'lblSumaPodstawaWynagrodzenie
        '
        Me.lblSumaPodstawaWynagrodzenie.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaPodstawaWynagrodzenie.Location = New System.Drawing.Point(49, 10)
        Me.lblSumaPodstawaWynagrodzenie.Name = "lblSumaPodstawaWynagrodzenie"
        Me.lblSumaPodstawaWynagrodzenie.Size = New System.Drawing.Size(85, 22)
        Me.lblSumaPodstawaWynagrodzenie.TabIndex = 99
        Me.lblSumaPodstawaWynagrodzenie.Text = "0,00"
        Me.lblSumaPodstawaWynagrodzenie.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label60.Location = New System.Drawing.Point(26, 18)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(214, 20)
        Me.Label60.TabIndex = 90
        Me.Label60.Text = "Ilość dni nieobecności w miesiącu:"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Label65)
        Me.GroupBox18.Controls.Add(Me.lblIlośćDniChoroby)
        Me.GroupBox18.Controls.Add(Me.Label60)
        Me.GroupBox18.Location = New System.Drawing.Point(23, 125)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(597, 43)
        Me.GroupBox18.TabIndex = 103
        Me.GroupBox18.TabStop = False
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label65.Location = New System.Drawing.Point(282, 16)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(60, 20)
        Me.Label65.TabIndex = 98
        Me.Label65.Text = ", w tym:"
        '
        'lblIlośćDniChoroby
        '
        Me.lblIlośćDniChoroby.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIlośćDniChoroby.Location = New System.Drawing.Point(232, 16)
        Me.lblIlośćDniChoroby.Name = "lblIlośćDniChoroby"
        Me.lblIlośćDniChoroby.Size = New System.Drawing.Size(44, 20)
        Me.lblIlośćDniChoroby.TabIndex = 97
        Me.lblIlośćDniChoroby.Text = "0"
        Me.lblIlośćDniChoroby.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.cmbEtatPierwsze)
        Me.GroupBox16.Controls.Add(Me.Label84)
        Me.GroupBox16.Controls.Add(Me.cmbEtatDrugie)
        Me.GroupBox16.Controls.Add(Me.Label75)
        Me.GroupBox16.Controls.Add(Me.chbPracownikMłodociany)
        Me.GroupBox16.Controls.Add(Me.chbPierwszyRokPracy)
        Me.GroupBox16.Controls.Add(Me.lblPierwszyRokPracy)
        Me.GroupBox16.Controls.Add(Me.Label85)
        Me.GroupBox16.Controls.Add(Me.Label86)
        Me.GroupBox16.Location = New System.Drawing.Point(22, 290)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(597, 68)
        Me.GroupBox16.TabIndex = 104
        Me.GroupBox16.TabStop = False
        '
        'cmbEtatPierwsze
        '
        Me.cmbEtatPierwsze.AutoCompleteCustomSource.AddRange(New String() {"2012", "2013", "2014", "2015"})
        Me.cmbEtatPierwsze.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbEtatPierwsze.FormattingEnabled = True
        Me.cmbEtatPierwsze.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32"})
        Me.cmbEtatPierwsze.Location = New System.Drawing.Point(166, 13)
        Me.cmbEtatPierwsze.Name = "cmbEtatPierwsze"
        Me.cmbEtatPierwsze.Size = New System.Drawing.Size(40, 23)
        Me.cmbEtatPierwsze.TabIndex = 105
        Me.cmbEtatPierwsze.TabStop = False
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label84.Location = New System.Drawing.Point(283, 14)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(35, 20)
        Me.Label84.TabIndex = 104
        Me.Label84.Text = "etatu"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbEtatDrugie
        '
        Me.cmbEtatDrugie.AutoCompleteCustomSource.AddRange(New String() {"2012", "2013", "2014", "2015"})
        Me.cmbEtatDrugie.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbEtatDrugie.FormattingEnabled = True
        Me.cmbEtatDrugie.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32"})
        Me.cmbEtatDrugie.Location = New System.Drawing.Point(230, 14)
        Me.cmbEtatDrugie.Name = "cmbEtatDrugie"
        Me.cmbEtatDrugie.Size = New System.Drawing.Size(40, 23)
        Me.cmbEtatDrugie.TabIndex = 103
        Me.cmbEtatDrugie.TabStop = False
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label75.Location = New System.Drawing.Point(214, 13)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(10, 20)
        Me.Label75.TabIndex = 102
        Me.Label75.Text = "/ "
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chbPracownikMłodociany
        '
        Me.chbPracownikMłodociany.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbPracownikMłodociany.Location = New System.Drawing.Point(567, 25)
        Me.chbPracownikMłodociany.Name = "chbPracownikMłodociany"
        Me.chbPracownikMłodociany.Size = New System.Drawing.Size(14, 28)
        Me.chbPracownikMłodociany.TabIndex = 101
        Me.chbPracownikMłodociany.UseVisualStyleBackColor = True
        '
        'chbPierwszyRokPracy
        '
        Me.chbPierwszyRokPracy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbPierwszyRokPracy.Location = New System.Drawing.Point(256, 37)
        Me.chbPierwszyRokPracy.Name = "chbPierwszyRokPracy"
        Me.chbPierwszyRokPracy.Size = New System.Drawing.Size(14, 28)
        Me.chbPierwszyRokPracy.TabIndex = 100
        Me.chbPierwszyRokPracy.UseVisualStyleBackColor = True
        '
        'lblPierwszyRokPracy
        '
        Me.lblPierwszyRokPracy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPierwszyRokPracy.Location = New System.Drawing.Point(27, 39)
        Me.lblPierwszyRokPracy.Name = "lblPierwszyRokPracy"
        Me.lblPierwszyRokPracy.Size = New System.Drawing.Size(160, 20)
        Me.lblPierwszyRokPracy.TabIndex = 99
        Me.lblPierwszyRokPracy.Text = "Czy pierwszy rok pracy?"
        Me.lblPierwszyRokPracy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label85.Location = New System.Drawing.Point(370, 14)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(169, 46)
        Me.Label85.TabIndex = 96
        Me.Label85.Text = "Pracownik młodociany lub" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "nie stosuj ograniczenia kwoty" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "min. dla ś" & _
            "wiadczenia chor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label86.Location = New System.Drawing.Point(26, 14)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(133, 20)
        Me.Label86.TabIndex = 95
        Me.Label86.Text = "Wymiar czasu pracy:"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnObjaśnienia
        '
        Me.btnObjaśnienia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnObjaśnienia.ForeColor = System.Drawing.Color.ForestGreen
        Me.btnObjaśnienia.Location = New System.Drawing.Point(645, 718)
        Me.btnObjaśnienia.Name = "btnObjaśnienia"
        Me.btnObjaśnienia.Size = New System.Drawing.Size(141, 33)
        Me.btnObjaśnienia.TabIndex = 116
        Me.btnObjaśnienia.Text = "Objaśnienia"
        Me.btnObjaśnienia.UseVisualStyleBackColor = True
        '
        'btnDrukuj
        '
        Me.btnDrukuj.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnDrukuj.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btnDrukuj.Location = New System.Drawing.Point(479, 719)
        Me.btnDrukuj.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnDrukuj.Name = "btnDrukuj"
        Me.btnDrukuj.Size = New System.Drawing.Size(141, 33)
        Me.btnDrukuj.TabIndex = 117
        Me.btnDrukuj.Text = "Wydruk LP"
        Me.btnDrukuj.UseVisualStyleBackColor = True
        '
        'frmKalkulatorWynagrodzeń
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(1261, 770)
        Me.Controls.Add(Me.btnDrukuj)
        Me.Controls.Add(Me.btnObjaśnienia)
        Me.Controls.Add(Me.GroupBox16)
        Me.Controls.Add(Me.btnInneProdukty)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.GroupBox18)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.BtnZakończ)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox13)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmKalkulatorWynagrodzeń"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kalkulator wynagrodzeń i zasiłków chorobowych oraz zasiłków opiekuńczych"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.tabTab.ResumeLayout(False)
        Me.tabPracownik.ResumeLayout(False)
        Me.tabPracownik.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.tabPracodawca.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.nmrStopa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.tabOgraniczenie.ResumeLayout(False)
        Me.tabOgraniczenie.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.grpOświadczenie.ResumeLayout(False)
        Me.grpOświadczenie.PerformLayout()
        Me.grpMiesiące.ResumeLayout(False)
        Me.grpMiesiące.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.tabSkładniki.ResumeLayout(False)
        Me.tabMiesięczne.ResumeLayout(False)
        Me.tabMiesięczne.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.tabKwartalne.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox26.ResumeLayout(False)
        Me.tabRoczne.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
