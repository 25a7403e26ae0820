Partial Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim TileItemElement1 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement2 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement3 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement4 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement5 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement6 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement7 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement8 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement9 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement10 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement11 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement12 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement13 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement14 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Me.TileBar7.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        Me.TileBar7.Groups.Add(Me.TileBarGroup20)
        Me.TileBar7.Groups.Add(Me.TileBarGroup21)
        Me.TileBar7.Groups.Add(Me.TileBarGroup22)
        Me.TileBar7.Location = New System.Drawing.Point(0, 0)
        Me.TileBar7.MaxId = 4
        Me.TileBar7.Name = "TileBar7"
        Me.TileBar7.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollButtons
        Me.TileBar7.Size = New System.Drawing.Size(591, 100)
        Me.TileBar7.TabIndex = 0
        Me.TileBar7.Text = "TileBar7"
        Me.TileBar7.WideTileWidth = 120
        '
        'TileBarGroup20
        '
        Me.TileBarGroup20.Items.Add(Me.TileBarItem41)
        Me.TileBarGroup20.Items.Add(Me.TileBarItem42)
        Me.TileBarGroup20.Name = "TileBarGroup20"
        '
        'TileBarItem41
        '
        Me.TileBarItem41.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem41.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem41.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem41.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem41.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem41.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem41.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem41.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem41.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem41.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem41.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem41.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem41.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement1.Text = "BUY AIRCRAFT"
        TileItemElement1.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem41.Elements.Add(TileItemElement1)
        Me.TileBarItem41.Id = 0
        Me.TileBarItem41.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem41.Name = "TileBarItem41"
        '
        'TileBarItem42
        '
        Me.TileBarItem42.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem42.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem42.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem42.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem42.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem42.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem42.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem42.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem42.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem42.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem42.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem42.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem42.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement2.Text = "HIRE CREW"
        TileItemElement2.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem42.Elements.Add(TileItemElement2)
        Me.TileBarItem42.Id = 1
        Me.TileBarItem42.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem42.Name = "TileBarItem42"
        '
        'TileBarGroup21
        '
        Me.TileBarGroup21.Items.Add(Me.TileBarItem43)
        Me.TileBarGroup21.Name = "TileBarGroup21"
        '
        'TileBarItem43
        '
        Me.TileBarItem43.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem43.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem43.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem43.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem43.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem43.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem43.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem43.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem43.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem43.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem43.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem43.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem43.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement3.Text = "AIRCRAFT SALES"
        TileItemElement3.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem43.Elements.Add(TileItemElement3)
        Me.TileBarItem43.Id = 2
        Me.TileBarItem43.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem43.Name = "TileBarItem43"
        '
        'TileBarGroup22
        '
        Me.TileBarGroup22.Items.Add(Me.TileBarItem44)
        Me.TileBarGroup22.Name = "TileBarGroup22"
        '
        'TileBarItem44
        '
        Me.TileBarItem44.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem44.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem44.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem44.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem44.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem44.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem44.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem44.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem44.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem44.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem44.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem44.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem44.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement4.Text = "LOANS & BANKING"
        TileItemElement4.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem44.Elements.Add(TileItemElement4)
        Me.TileBarItem44.Id = 3
        Me.TileBarItem44.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem44.Name = "TileBarItem44"
        '
        'TileBarGroup19
        '
        Me.TileBarGroup19.Items.Add(Me.TileBarItem40)
        Me.TileBarGroup19.Name = "TileBarGroup19"
        '
        'TileBarItem40
        '
        Me.TileBarItem40.DropDownControl = Me.tbDD_Management
        Me.TileBarItem40.DropDownOptions.AutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.TileBarItem40.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement5.Text = "MANAGEMENT"
        Me.TileBarItem40.Elements.Add(TileItemElement5)
        Me.TileBarItem40.Id = 15
        Me.TileBarItem40.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem40.Name = "TileBarItem40"
        '
        'tbDD_Management
        '
        Me.tbDD_Management.AutoSize = True
        Me.tbDD_Management.Controls.Add(Me.TileBar8)
        Me.tbDD_Management.Location = New System.Drawing.Point(661, 682)
        Me.tbDD_Management.Name = "tbDD_Management"
        Me.tbDD_Management.Size = New System.Drawing.Size(590, 100)
        Me.tbDD_Management.TabIndex = 27
        '
        'TileBar8
        '
        Me.TileBar8.AllowDrag = False
        Me.TileBar8.Cursor = System.Windows.Forms.Cursors.Default
        Me.TileBar8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileBar8.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        Me.TileBar8.Groups.Add(Me.TileBarGroup23)
        Me.TileBar8.Groups.Add(Me.TileBarGroup24)
        Me.TileBar8.Location = New System.Drawing.Point(0, 0)
        Me.TileBar8.MaxId = 4
        Me.TileBar8.Name = "TileBar8"
        Me.TileBar8.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollButtons
        Me.TileBar8.ShowGroupText = False
        Me.TileBar8.Size = New System.Drawing.Size(590, 100)
        Me.TileBar8.TabIndex = 0
        Me.TileBar8.Text = "TileBar8"
        Me.TileBar8.WideTileWidth = 120
        '
        'TileBarGroup23
        '
        Me.TileBarGroup23.Items.Add(Me.TileBarItem45)
        Me.TileBarGroup23.Name = "TileBarGroup23"
        '
        'TileBarItem45
        '
        Me.TileBarItem45.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem45.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem45.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem45.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem45.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem45.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem45.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem45.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem45.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem45.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem45.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem45.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem45.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement6.Text = "AIRCRAFT MANAGEMENT"
        TileItemElement6.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem45.Elements.Add(TileItemElement6)
        Me.TileBarItem45.Id = 0
        Me.TileBarItem45.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem45.Name = "TileBarItem45"
        '
        'TileBarGroup24
        '
        Me.TileBarGroup24.Items.Add(Me.TileBarItem46)
        Me.TileBarGroup24.Items.Add(Me.TileBarItem47)
        Me.TileBarGroup24.Items.Add(Me.TileBarItem48)
        Me.TileBarGroup24.Name = "TileBarGroup24"
        '
        'TileBarItem46
        '
        Me.TileBarItem46.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem46.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem46.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem46.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem46.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem46.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem46.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem46.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem46.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem46.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem46.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem46.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem46.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement7.Text = "AIRPORT MANAGEMENT"
        TileItemElement7.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem46.Elements.Add(TileItemElement7)
        Me.TileBarItem46.Id = 1
        Me.TileBarItem46.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem46.Name = "TileBarItem46"
        '
        'TileBarItem47
        '
        Me.TileBarItem47.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem47.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem47.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem47.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem47.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem47.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem47.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem47.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem47.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem47.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem47.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem47.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem47.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement8.Text = "CUSTOM AIRPORTS"
        TileItemElement8.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem47.Elements.Add(TileItemElement8)
        Me.TileBarItem47.Id = 2
        Me.TileBarItem47.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem47.Name = "TileBarItem47"
        '
        'TileBarItem48
        '
        Me.TileBarItem48.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem48.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem48.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem48.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem48.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem48.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem48.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem48.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem48.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem48.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem48.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem48.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem48.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement9.Text = "IMPORT SCENERY"
        TileItemElement9.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem48.Elements.Add(TileItemElement9)
        Me.TileBarItem48.Id = 3
        Me.TileBarItem48.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem48.Name = "TileBarItem48"
        '
        'TileBarGroup13
        '
        Me.TileBarGroup13.Items.Add(Me.TileBarItem14)
        Me.TileBarGroup13.Name = "TileBarGroup13"
        '
        'TileBarItem14
        '
        Me.TileBarItem14.DropDownControl = Me.tbDD_Options
        Me.TileBarItem14.DropDownOptions.AutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.TileBarItem14.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement10.Text = "OPTIONS"
        Me.TileBarItem14.Elements.Add(TileItemElement10)
        Me.TileBarItem14.Id = 16
        Me.TileBarItem14.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem14.Name = "TileBarItem14"
        '
        'tbDD_Options
        '
        Me.tbDD_Options.AutoSize = True
        Me.tbDD_Options.Controls.Add(Me.TileBar9)
        Me.tbDD_Options.Location = New System.Drawing.Point(661, 575)
        Me.tbDD_Options.Name = "tbDD_Options"
        Me.tbDD_Options.Size = New System.Drawing.Size(593, 101)
        Me.tbDD_Options.TabIndex = 30
        '
        'TileBar9
        '
        Me.TileBar9.AllowDrag = False
        Me.TileBar9.Cursor = System.Windows.Forms.Cursors.Default
        Me.TileBar9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileBar9.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        Me.TileBar9.Groups.Add(Me.TileBarGroup25)
        Me.TileBar9.Location = New System.Drawing.Point(0, 0)
        Me.TileBar9.MaxId = 3
        Me.TileBar9.Name = "TileBar9"
        Me.TileBar9.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollButtons
        Me.TileBar9.ShowGroupText = False
        Me.TileBar9.Size = New System.Drawing.Size(593, 101)
        Me.TileBar9.TabIndex = 0
        Me.TileBar9.Text = "TileBar9"
        Me.TileBar9.WideTileWidth = 120
        '
        'TileBarGroup25
        '
        Me.TileBarGroup25.Items.Add(Me.TileBarItem49)
        Me.TileBarGroup25.Items.Add(Me.TileBarItem50)
        Me.TileBarGroup25.Items.Add(Me.TileBarItem51)
        Me.TileBarGroup25.Name = "TileBarGroup25"
        '
        'TileBarItem49
        '
        Me.TileBarItem49.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem49.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem49.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem49.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem49.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem49.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem49.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem49.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem49.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem49.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem49.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem49.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem49.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement11.Text = "OPTIONS"
        TileItemElement11.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem49.Elements.Add(TileItemElement11)
        Me.TileBarItem49.Id = 0
        Me.TileBarItem49.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem49.Name = "TileBarItem49"
        '
        'TileBarItem50
        '
        Me.TileBarItem50.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem50.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem50.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem50.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem50.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem50.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem50.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem50.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem50.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem50.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem50.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem50.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem50.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement12.Text = "OFFICE DESIGNER"
        TileItemElement12.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem50.Elements.Add(TileItemElement12)
        Me.TileBarItem50.Id = 1
        Me.TileBarItem50.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem50.Name = "TileBarItem50"
        '
        'TileBarItem51
        '
        Me.TileBarItem51.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem51.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem51.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem51.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem51.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem51.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem51.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem51.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem51.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem51.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem51.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem51.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem51.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement13.Text = "AH2 MANUAL"
        TileItemElement13.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem51.Elements.Add(TileItemElement13)
        Me.TileBarItem51.Id = 2
        Me.TileBarItem51.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem51.Name = "TileBarItem51"
        '
        'TileBarItem4
        '
        Me.TileBarItem4.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement14.Text = "PAX ROUTES & AD-HOC"
        Me.TileBarItem4.Elements.Add(TileItemElement14)
        Me.TileBarItem4.Id = 3
        Me.TileBarItem4.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem4.Name = "TileBarItem4"
        '
        'TileBarGroup3
        '
        Me.TileBarGroup3.Items.Add(Me.TileBarItem4)
        Me.TileBarGroup3.Name = "TileBarGroup3"
        Me.TileBarGroup3.Text = "PAX OPS"
        '
        'TileBarGroup6
        '
        Me.TileBarGroup6.Name = "TileBarGroup6"
        '
        'BarButtonItem39
        '
        Me.BarButtonItem39.Caption = "World Wide Job BBS"
        Me.BarButtonItem39.Id = 83
        Me.BarButtonItem39.ImageOptions.Image = CType(resources.GetObject("BarButtonItem39.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem39.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem39.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem39.Name = "BarButtonItem39"
        '
        'Job_Gen_Timer
        '
        Me.Job_Gen_Timer.Interval = 60000
        '
        'frmMain
        '
        Me.AllowMdiBar = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1366, 774)
        Me.Controls.Add(Me.tbDD_Options)
        Me.Controls.Add(Me.tbDD_Management)
        Me.Controls.Add(Me.tbDD_Market)
        Me.Controls.Add(Me.tbDD_Construction)
        Me.Controls.Add(Me.tbDD_VA)
        Me.Controls.Add(Me.tbDD_Company)
        Me.Controls.Add(Me.tbDD_Mission)
        Me.Controls.Add(Me.tbDD_Pax)
        Me.Controls.Add(Me.tbDDCargo)
        Me.Controls.Add(Me.TileBar1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Margin = New System.Windows.Forms.Padding(6)
        Me.Name = "frmMain"
        Me.Ribbon = Me.RibbonControl1
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "AirHauler 2"
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbDDCargo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbDDCargo.ResumeLayout(False)
        CType(Me.tbDD_Pax, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbDD_Pax.ResumeLayout(False)
        CType(Me.tbDD_Mission, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbDD_Mission.ResumeLayout(False)
        CType(Me.tbDD_Company, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbDD_Company.ResumeLayout(False)
        CType(Me.tbDD_VA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbDD_VA.ResumeLayout(False)
        CType(Me.tbDD_Construction, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbDD_Construction.ResumeLayout(False)
        CType(Me.tbDD_Market, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbDD_Market.ResumeLayout(False)
        CType(Me.tbDD_Management, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbDD_Management.ResumeLayout(False)
        CType(Me.tbDD_Options, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbDD_Options.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
