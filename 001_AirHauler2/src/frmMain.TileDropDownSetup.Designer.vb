Partial Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim TileItemElement67 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement68 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement69 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement70 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement71 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement72 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement73 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement74 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement75 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement76 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement77 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement78 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement79 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement80 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement81 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement82 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement83 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement84 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement85 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement86 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement87 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement88 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement89 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement90 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement91 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement92 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement93 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Me.TileBarItem17.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem17.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem17.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem17.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem17.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem17.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem17.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem17.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement67.Text = "AID MISSION"
        TileItemElement67.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem17.Elements.Add(TileItemElement67)
        Me.TileBarItem17.Id = 2
        Me.TileBarItem17.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem17.Name = "TileBarItem17"
        Me.TileBarGroup9.Items.Add(Me.TileBarItem10)
        Me.TileBarGroup9.Name = "TileBarGroup9"
        Me.TileBarItem10.DropDownControl = Me.tbDD_Company
        Me.TileBarItem10.DropDownOptions.AutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.TileBarItem10.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        Me.TileBarItem10.DropDownOptions.CloseOnOuterClick = DevExpress.Utils.DefaultBoolean.[True]
        TileItemElement68.Text = "COMPANY INFO"
        Me.TileBarItem10.Elements.Add(TileItemElement68)
        Me.TileBarItem10.Id = 10
        Me.TileBarItem10.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem10.Name = "TileBarItem10"
        Me.tbDD_Company.AutoSize = True
        Me.tbDD_Company.Controls.Add(Me.TileBar4)
        Me.tbDD_Company.Location = New System.Drawing.Point(12, 575)
        Me.tbDD_Company.Name = "tbDD_Company"
        Me.tbDD_Company.Size = New System.Drawing.Size(593, 101)
        Me.tbDD_Company.TabIndex = 15
        Me.TileBar4.AllowDrag = False
        Me.TileBar4.Cursor = System.Windows.Forms.Cursors.Default
        Me.TileBar4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileBar4.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        Me.TileBar4.Groups.Add(Me.TileBarGroup15)
        Me.TileBar4.Location = New System.Drawing.Point(0, 0)
        Me.TileBar4.MaxId = 7
        Me.TileBar4.Name = "TileBar4"
        Me.TileBar4.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollButtons
        Me.TileBar4.Size = New System.Drawing.Size(593, 101)
        Me.TileBar4.TabIndex = 0
        Me.TileBar4.Text = "TileBar4"
        Me.TileBar4.WideTileWidth = 120
        Me.TileBarGroup15.Items.Add(Me.TileBarItem19)
        Me.TileBarGroup15.Items.Add(Me.TileBarItem18)
        Me.TileBarGroup15.Items.Add(Me.TileBarItem20)
        Me.TileBarGroup15.Items.Add(Me.TileBarItem23)
        Me.TileBarGroup15.Items.Add(Me.TileBarItem21)
        Me.TileBarGroup15.Items.Add(Me.TileBarItem22)
        Me.TileBarGroup15.Items.Add(Me.TileBarItem24)
        Me.TileBarGroup15.Name = "TileBarGroup15"
        Me.TileBarItem19.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem19.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem19.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem19.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem19.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem19.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem19.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem19.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem19.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem19.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem19.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem19.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem19.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement69.Text = "FLEET"
        TileItemElement69.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem19.Elements.Add(TileItemElement69)
        Me.TileBarItem19.Id = 1
        Me.TileBarItem19.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem19.Name = "TileBarItem19"
        Me.TileBarItem18.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem18.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem18.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem18.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem18.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem18.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem18.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem18.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem18.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem18.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem18.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem18.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem18.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement70.Text = "BASES"
        TileItemElement70.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem18.Elements.Add(TileItemElement70)
        Me.TileBarItem18.Id = 0
        Me.TileBarItem18.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem18.Name = "TileBarItem18"
        Me.TileBarItem20.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem20.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem20.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem20.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem20.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem20.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem20.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem20.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem20.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem20.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem20.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem20.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem20.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement71.Text = "PILOTS & OPS"
        TileItemElement71.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem20.Elements.Add(TileItemElement71)
        Me.TileBarItem20.Id = 2
        Me.TileBarItem20.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem20.Name = "TileBarItem20"
        Me.TileBarItem23.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem23.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem23.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem23.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem23.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem23.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem23.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem23.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem23.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem23.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem23.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem23.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem23.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement72.Text = "INFO"
        TileItemElement72.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem23.Elements.Add(TileItemElement72)
        Me.TileBarItem23.Id = 5
        Me.TileBarItem23.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem23.Name = "TileBarItem23"
        Me.TileBarItem21.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem21.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem21.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem21.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem21.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem21.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem21.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem21.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem21.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem21.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem21.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem21.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem21.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement73.Text = "FINANCE"
        TileItemElement73.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem21.Elements.Add(TileItemElement73)
        Me.TileBarItem21.Id = 3
        Me.TileBarItem21.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem21.Name = "TileBarItem21"
        Me.TileBarItem22.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem22.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem22.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem22.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem22.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem22.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem22.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem22.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem22.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem22.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem22.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem22.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem22.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement74.Text = "LEDGER"
        TileItemElement74.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem22.Elements.Add(TileItemElement74)
        Me.TileBarItem22.Id = 4
        Me.TileBarItem22.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem22.Name = "TileBarItem22"
        Me.TileBarItem24.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem24.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem24.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem24.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem24.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem24.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem24.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem24.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem24.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem24.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem24.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem24.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem24.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement75.Text = "PERSONAL INFO"
        TileItemElement75.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem24.Elements.Add(TileItemElement75)
        Me.TileBarItem24.Id = 6
        Me.TileBarItem24.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem24.Name = "TileBarItem24"
        Me.TileBarGroup10.Items.Add(Me.TileBarItem11)
        Me.TileBarGroup10.Name = "TileBarGroup10"
        Me.TileBarItem11.DropDownControl = Me.tbDD_VA
        Me.TileBarItem11.DropDownOptions.AutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.TileBarItem11.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement76.Text = "VA OPS"
        Me.TileBarItem11.Elements.Add(TileItemElement76)
        Me.TileBarItem11.Id = 11
        Me.TileBarItem11.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem11.Name = "TileBarItem11"
        Me.tbDD_VA.AutoSize = True
        Me.tbDD_VA.Controls.Add(Me.TileBar5)
        Me.tbDD_VA.Location = New System.Drawing.Point(629, 244)
        Me.tbDD_VA.Name = "tbDD_VA"
        Me.tbDD_VA.Size = New System.Drawing.Size(593, 101)
        Me.tbDD_VA.TabIndex = 18
        Me.TileBar5.AllowDrag = False
        Me.TileBar5.Cursor = System.Windows.Forms.Cursors.Default
        Me.TileBar5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileBar5.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        Me.TileBar5.Groups.Add(Me.TileBarGroup16)
        Me.TileBar5.Groups.Add(Me.TileBarGroup17)
        Me.TileBar5.Location = New System.Drawing.Point(0, 0)
        Me.TileBar5.MaxId = 14
        Me.TileBar5.Name = "TileBar5"
        Me.TileBar5.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollButtons
        Me.TileBar5.ShowGroupText = False
        Me.TileBar5.Size = New System.Drawing.Size(593, 101)
        Me.TileBar5.TabIndex = 0
        Me.TileBar5.Text = "TileBar5"
        Me.TileBar5.WideTileWidth = 120
        Me.TileBarGroup16.Items.Add(Me.TileBarItem25)
        Me.TileBarGroup16.Items.Add(Me.TileBarItem26)
        Me.TileBarGroup16.Items.Add(Me.TileBarItem27)
        Me.TileBarGroup16.Items.Add(Me.TileBarItem28)
        Me.TileBarGroup16.Items.Add(Me.TileBarItem29)
        Me.TileBarGroup16.Items.Add(Me.TileBarItem30)
        Me.TileBarGroup16.Items.Add(Me.TileBarItem31)
        Me.TileBarGroup16.Items.Add(Me.TileBarItem32)
        Me.TileBarGroup16.Name = "TileBarGroup16"
        Me.TileBarItem25.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem25.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem25.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem25.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem25.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem25.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem25.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem25.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem25.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem25.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem25.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem25.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem25.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement77.Text = "VA INFO"
        TileItemElement77.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem25.Elements.Add(TileItemElement77)
        Me.TileBarItem25.Id = 0
        Me.TileBarItem25.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem25.Name = "TileBarItem25"
        Me.TileBarItem26.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem26.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem26.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem26.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem26.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem26.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem26.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem26.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem26.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem26.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem26.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem26.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem26.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement78.Text = "VA BASES"
        TileItemElement78.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem26.Elements.Add(TileItemElement78)
        Me.TileBarItem26.Id = 1
        Me.TileBarItem26.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem26.Name = "TileBarItem26"
        Me.TileBarItem27.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem27.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem27.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem27.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem27.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem27.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem27.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem27.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem27.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem27.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem27.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem27.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem27.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement79.Text = "VA PILOTS"
        TileItemElement79.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem27.Elements.Add(TileItemElement79)
        Me.TileBarItem27.Id = 2
        Me.TileBarItem27.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem27.Name = "TileBarItem27"
        Me.TileBarItem28.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem28.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem28.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem28.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem28.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem28.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem28.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem28.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem28.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem28.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem28.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem28.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem28.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement80.Text = "VA FLEET"
        TileItemElement80.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem28.Elements.Add(TileItemElement80)
        Me.TileBarItem28.Id = 3
        Me.TileBarItem28.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem28.Name = "TileBarItem28"
        Me.TileBarItem29.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem29.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem29.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem29.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem29.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem29.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem29.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem29.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem29.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem29.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem29.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem29.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem29.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement81.Text = "CARGO JOBS"
        TileItemElement81.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem29.Elements.Add(TileItemElement81)
        Me.TileBarItem29.Id = 4
        Me.TileBarItem29.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem29.Name = "TileBarItem29"
        Me.TileBarItem30.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem30.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem30.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem30.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem30.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem30.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem30.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem30.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem30.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem30.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem30.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem30.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem30.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement82.Text = "PAX OPS"
        TileItemElement82.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem30.Elements.Add(TileItemElement82)
        Me.TileBarItem30.Id = 5
        Me.TileBarItem30.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem30.Name = "TileBarItem30"
        Me.TileBarItem31.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem31.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem31.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem31.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem31.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem31.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem31.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem31.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem31.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem31.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem31.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem31.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem31.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement83.Text = "VA LOG"
        TileItemElement83.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem31.Elements.Add(TileItemElement83)
        Me.TileBarItem31.Id = 6
        Me.TileBarItem31.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem31.Name = "TileBarItem31"
        Me.TileBarItem32.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem32.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem32.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem32.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem32.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem32.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem32.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem32.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem32.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem32.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem32.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem32.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem32.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement84.Text = "VA CHAT"
        TileItemElement84.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem32.Elements.Add(TileItemElement84)
        Me.TileBarItem32.Id = 7
        Me.TileBarItem32.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem32.Name = "TileBarItem32"
        Me.TileBarGroup17.Items.Add(Me.TileBarItem33)
        Me.TileBarGroup17.Items.Add(Me.TileBarItem34)
        Me.TileBarGroup17.Name = "TileBarGroup17"
        Me.TileBarItem33.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem33.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem33.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem33.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem33.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem33.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem33.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem33.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem33.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem33.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem33.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem33.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem33.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement85.Text = "WORLD JOB BBS"
        TileItemElement85.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem33.Elements.Add(TileItemElement85)
        Me.TileBarItem33.Id = 8
        Me.TileBarItem33.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem33.Name = "TileBarItem33"
        Me.TileBarItem34.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem34.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem34.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem34.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem34.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem34.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem34.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem34.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem34.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem34.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem34.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem34.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem34.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement86.Text = "HIRING BBS"
        TileItemElement86.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem34.Elements.Add(TileItemElement86)
        Me.TileBarItem34.Id = 9
        Me.TileBarItem34.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem34.Name = "TileBarItem34"
        Me.TileBarGroup11.Items.Add(Me.TileBarItem12)
        Me.TileBarGroup11.Name = "TileBarGroup11"
        Me.TileBarItem12.DropDownControl = Me.tbDD_Construction
        Me.TileBarItem12.DropDownOptions.AutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.TileBarItem12.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement87.Text = "CONSTRUCTION"
        Me.TileBarItem12.Elements.Add(TileItemElement87)
        Me.TileBarItem12.Id = 12
        Me.TileBarItem12.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem12.Name = "TileBarItem12"
        Me.tbDD_Construction.Controls.Add(Me.TileBar6)
        Me.tbDD_Construction.Location = New System.Drawing.Point(632, 365)
        Me.tbDD_Construction.Name = "tbDD_Construction"
        Me.tbDD_Construction.Size = New System.Drawing.Size(589, 96)
        Me.tbDD_Construction.TabIndex = 21
        Me.TileBar6.AllowDrag = False
        Me.TileBar6.Cursor = System.Windows.Forms.Cursors.Default
        Me.TileBar6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileBar6.DropDownOptions.AutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.TileBar6.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        Me.TileBar6.Groups.Add(Me.TileBarGroup18)
        Me.TileBar6.Location = New System.Drawing.Point(0, 0)
        Me.TileBar6.MaxId = 5
        Me.TileBar6.Name = "TileBar6"
        Me.TileBar6.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollButtons
        Me.TileBar6.ShowGroupText = False
        Me.TileBar6.Size = New System.Drawing.Size(589, 96)
        Me.TileBar6.TabIndex = 0
        Me.TileBar6.Text = "TileBar6"
        Me.TileBar6.WideTileWidth = 120
        Me.TileBarGroup18.Items.Add(Me.TileBarItem35)
        Me.TileBarGroup18.Items.Add(Me.TileBarItem36)
        Me.TileBarGroup18.Items.Add(Me.TileBarItem37)
        Me.TileBarGroup18.Items.Add(Me.TileBarItem38)
        Me.TileBarGroup18.Items.Add(Me.TileBarItem39)
        Me.TileBarGroup18.Name = "TileBarGroup18"
        Me.TileBarItem35.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem35.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem35.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem35.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem35.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem35.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem35.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem35.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem35.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem35.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem35.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem35.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem35.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement88.Text = "FACTORIES"
        TileItemElement88.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem35.Elements.Add(TileItemElement88)
        Me.TileBarItem35.Id = 0
        Me.TileBarItem35.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem35.Name = "TileBarItem35"
        Me.TileBarItem36.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem36.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem36.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem36.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem36.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem36.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem36.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem36.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem36.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem36.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem36.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem36.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem36.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement89.Text = "ITEMS"
        TileItemElement89.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem36.Elements.Add(TileItemElement89)
        Me.TileBarItem36.Id = 1
        Me.TileBarItem36.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem36.Name = "TileBarItem36"
        Me.TileBarItem37.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem37.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem37.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem37.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem37.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem37.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem37.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem37.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem37.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem37.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem37.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem37.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem37.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement90.Text = "STOCK FINDER"
        TileItemElement90.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem37.Elements.Add(TileItemElement90)
        Me.TileBarItem37.Id = 2
        Me.TileBarItem37.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem37.Name = "TileBarItem37"
        Me.TileBarItem38.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem38.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem38.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem38.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem38.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem38.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem38.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem38.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem38.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem38.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem38.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem38.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem38.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement91.Text = "CONSTRUCTION"
        TileItemElement91.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem38.Elements.Add(TileItemElement91)
        Me.TileBarItem38.Id = 3
        Me.TileBarItem38.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem38.Name = "TileBarItem38"
        Me.TileBarItem39.AppearanceItem.Hovered.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem39.AppearanceItem.Hovered.ForeColor = System.Drawing.Color.Black
        Me.TileBarItem39.AppearanceItem.Hovered.Image = CType(resources.GetObject("TileBarItem39.AppearanceItem.Hovered.Image"), System.Drawing.Image)
        Me.TileBarItem39.AppearanceItem.Hovered.Options.UseFont = True
        Me.TileBarItem39.AppearanceItem.Hovered.Options.UseForeColor = True
        Me.TileBarItem39.AppearanceItem.Hovered.Options.UseImage = True
        Me.TileBarItem39.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileBarItem39.AppearanceItem.Normal.Image = CType(resources.GetObject("TileBarItem39.AppearanceItem.Normal.Image"), System.Drawing.Image)
        Me.TileBarItem39.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem39.AppearanceItem.Normal.Options.UseImage = True
        Me.TileBarItem39.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement92.Text = "PART FINDER"
        TileItemElement92.TextLocation = New System.Drawing.Point(5, -5)
        Me.TileBarItem39.Elements.Add(TileItemElement92)
        Me.TileBarItem39.Id = 4
        Me.TileBarItem39.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem39.Name = "TileBarItem39"
        Me.TileBarGroup12.Items.Add(Me.TileBarItem13)
        Me.TileBarGroup12.Name = "TileBarGroup12"
        Me.TileBarItem13.DropDownControl = Me.tbDD_Market
        Me.TileBarItem13.DropDownOptions.AutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.TileBarItem13.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement93.Text = "MARKET"
        Me.TileBarItem13.Elements.Add(TileItemElement93)
        Me.TileBarItem13.Id = 13
        Me.TileBarItem13.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem13.Name = "TileBarItem13"
        Me.tbDD_Market.AutoSize = True
        Me.tbDD_Market.Controls.Add(Me.TileBar7)
        Me.tbDD_Market.Location = New System.Drawing.Point(630, 468)
        Me.tbDD_Market.Name = "tbDD_Market"
        Me.tbDD_Market.Size = New System.Drawing.Size(591, 100)
        Me.tbDD_Market.TabIndex = 24
        Me.TileBar7.AllowDrag = False
        Me.TileBar7.Cursor = System.Windows.Forms.Cursors.Default
        Me.TileBar7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileBar7.DropDownOptions.AutoHeight = DevExpress.Utils.DefaultBoolean.[True]
    End Sub

End Class
