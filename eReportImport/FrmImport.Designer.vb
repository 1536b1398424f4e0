Partial Class FrmImport
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ConnString As System.Windows.Forms.TextBox
    Friend WithEvents cmdBuildConn As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents cmdImport As System.Windows.Forms.Button
    Friend WithEvents Conn As System.Data.OleDb.OleDbConnection
    Friend WithEvents DAProduction As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DADisposal As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DADisposalActivity As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DAInjection As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DAInjectionWells As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Msg As System.Windows.Forms.Label
    Friend WithEvents CmdExport As System.Windows.Forms.Button
    Friend WithEvents cmdSaveConn As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents DsNE1 As eReportImport.dsNE
    Friend WithEvents dseReport As eReportClient.DataSet1
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MnuOnline As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents OleDbSelectCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DACompany As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents StatusBar As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuClearDatabase As System.Windows.Forms.MenuItem
    Friend WithEvents MenuCreateAccess As System.Windows.Forms.MenuItem

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmImport))
        Dim configurationAppSettings As System.Configuration.AppSettingsReader = New System.Configuration.AppSettingsReader()
        Dim UltraStatusPanel1 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel2 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ConnString = New System.Windows.Forms.TextBox()
        Me.cmdBuildConn = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdImport = New System.Windows.Forms.Button()
        Me.CmdExport = New System.Windows.Forms.Button()
        Me.cmdSaveConn = New System.Windows.Forms.Button()
        Me.Conn = New System.Data.OleDb.OleDbConnection()
        Me.DAProduction = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.DADisposal = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.DADisposalActivity = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.DAInjection = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.DAInjectionWells = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand5 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand5 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand5 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand5 = New System.Data.OleDb.OleDbCommand()
        Me.Msg = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.DsNE1 = New eReportImport.dsNE()
        Me.dseReport = New eReportClient.DataSet1()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.MenuClearDatabase = New System.Windows.Forms.MenuItem()
        Me.MenuCreateAccess = New System.Windows.Forms.MenuItem()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MnuOnline = New System.Windows.Forms.MenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.DACompany = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand6 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand6 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand6 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand6 = New System.Data.OleDb.OleDbCommand()
        Me.StatusBar = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar()
        CType(Me.DsNE1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dseReport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(224, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Connection String for Operator Database"
        '
        'ConnString
        '
        Me.ConnString.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ConnString.Location = New System.Drawing.Point(8, 32)
        Me.ConnString.Name = "ConnString"
        Me.ConnString.Size = New System.Drawing.Size(656, 20)
        Me.ConnString.TabIndex = 1
        Me.ConnString.Text = ""
        '
        'cmdBuildConn
        '
        Me.cmdBuildConn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdBuildConn.Image = CType(resources.GetObject("cmdBuildConn.Image"), System.Drawing.Image)
        Me.cmdBuildConn.Location = New System.Drawing.Point(664, 32)
        Me.cmdBuildConn.Name = "cmdBuildConn"
        Me.cmdBuildConn.Size = New System.Drawing.Size(24, 23)
        Me.cmdBuildConn.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.cmdBuildConn, "Open wizard to build database connection string")
        '
        'cmdImport
        '
        Me.cmdImport.Location = New System.Drawing.Point(8, 88)
        Me.cmdImport.Name = "cmdImport"
        Me.cmdImport.Size = New System.Drawing.Size(224, 23)
        Me.cmdImport.TabIndex = 3
        Me.cmdImport.Text = "From Database Into XML Dataset"
        Me.ToolTip1.SetToolTip(Me.cmdImport, "Import data from the database specified in the connection string and build a data" & _
                "set for editing and saving as a XML file.")
        '
        'CmdExport
        '
        Me.CmdExport.Location = New System.Drawing.Point(256, 88)
        Me.CmdExport.Name = "CmdExport"
        Me.CmdExport.Size = New System.Drawing.Size(240, 23)
        Me.CmdExport.TabIndex = 5
        Me.CmdExport.Text = "From XML Dataset Into Database"
        Me.ToolTip1.SetToolTip(Me.CmdExport, "Export a XML dataset to the database specified in the connection string.")
        '
        'cmdSaveConn
        '
        Me.cmdSaveConn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSaveConn.Image = CType(resources.GetObject("cmdSaveConn.Image"), System.Drawing.Image)
        Me.cmdSaveConn.Location = New System.Drawing.Point(696, 32)
        Me.cmdSaveConn.Name = "cmdSaveConn"
        Me.cmdSaveConn.Size = New System.Drawing.Size(24, 23)
        Me.cmdSaveConn.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.cmdSaveConn, "Save connection string in config file for later reuse.")
        '
        'Conn
        '
        Me.Conn.ConnectionString = CType(configurationAppSettings.GetValue("Conn.ConnectionString", GetType(System.String)), String)
        '
        'DAProduction
        '
        Me.DAProduction.DeleteCommand = Me.OleDbDeleteCommand1
        Me.DAProduction.InsertCommand = Me.OleDbInsertCommand1
        Me.DAProduction.SelectCommand = Me.OleDbSelectCommand1
        Me.DAProduction.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Production", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Lease", "Lease"), New System.Data.Common.DataColumnMapping("Amended", "Amended"), New System.Data.Common.DataColumnMapping("FacilityName", "FacilityName"), New System.Data.Common.DataColumnMapping("OilWellsSI", "OilWellsSI"), New System.Data.Common.DataColumnMapping("OilWellsPR", "OilWellsPR"), New System.Data.Common.DataColumnMapping("DaysProdOil", "DaysProdOil"), New System.Data.Common.DataColumnMapping("BOM_Inv", "BOM_Inv"), New System.Data.Common.DataColumnMapping("OilProd", "OilProd"), New System.Data.Common.DataColumnMapping("OilPurchaser", "OilPurchaser"), New System.Data.Common.DataColumnMapping("OilSold", "OilSold"), New System.Data.Common.DataColumnMapping("OilAdj", "OilAdj"), New System.Data.Common.DataColumnMapping("OilAdjCode", "OilAdjCode"), New System.Data.Common.DataColumnMapping("EOM_Inv", "EOM_Inv"), New System.Data.Common.DataColumnMapping("WaterProd", "WaterProd"), New System.Data.Common.DataColumnMapping("WaterDispCode", "WaterDispCode"), New System.Data.Common.DataColumnMapping("WaterDispFacNo", "WaterDispFacNo"), New System.Data.Common.DataColumnMapping("GasWellsSI", "GasWellsSI"), New System.Data.Common.DataColumnMapping("GasWellsPR", "GasWellsPR"), New System.Data.Common.DataColumnMapping("DayProdGas", "DayProdGas"), New System.Data.Common.DataColumnMapping("GasProd", "GasProd"), New System.Data.Common.DataColumnMapping("GasSold", "GasSold"), New System.Data.Common.DataColumnMapping("GasPurchaser", "GasPurchaser"), New System.Data.Common.DataColumnMapping("GasUsed", "GasUsed"), New System.Data.Common.DataColumnMapping("GasFlared", "GasFlared")})})
        Me.DAProduction.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM Production WHERE (Lease = ?) AND (Amended = ?) AND (BOM_Inv = ? OR ?" & _
            " IS NULL AND BOM_Inv IS NULL) AND (DayProdGas = ? OR ? IS NULL AND DayProdGas IS" & _
            " NULL) AND (DaysProdOil = ? OR ? IS NULL AND DaysProdOil IS NULL) AND (EOM_Inv =" & _
            " ? OR ? IS NULL AND EOM_Inv IS NULL) AND (FacilityName = ? OR ? IS NULL AND Faci" & _
            "lityName IS NULL) AND (GasFlared = ? OR ? IS NULL AND GasFlared IS NULL) AND (Gas" & _
            "Prod = ? OR ? IS NULL AND GasProd IS NULL) AND (GasPurchaser = ? OR ? IS NULL AN" & _
            "D GasPurchaser IS NULL) AND (GasSold = ? OR ? IS NULL AND GasSold IS NULL) AND (" & _
            "GasUsed = ? OR ? IS NULL AND GasUsed IS NULL) AND (GasWellsPR = ? OR ? IS NULL A" & _
            "ND GasWellsPR IS NULL) AND (GasWellsSI = ? OR ? IS NULL AND GasWellsSI IS NULL) " & _
            "AND (OilAdj = ? OR ? IS NULL AND OilAdj IS NULL) AND (OilAdjCode = ? OR ? IS NUL" & _
            "L AND OilAdjCode IS NULL) AND (OilProd = ? OR ? IS NULL AND OilProd IS NULL) AND" & _
            " (OilPurchaser = ? OR ? IS NULL AND OilPurchaser IS NULL) AND (OilSold = ? OR ? " & _
            "IS NULL AND OilSold IS NULL) AND (OilWellsPR = ? OR ? IS NULL AND OilWellsPR IS " & _
            "NULL) AND (OilWellsSI = ? OR ? IS NULL AND OilWellsSI IS NULL) AND (WaterDispCod" & _
            "e = ? OR ? IS NULL AND WaterDispCode IS NULL) AND (WaterDispFacNo = ? OR ? IS NU" & _
            "LL AND WaterDispFacNo IS NULL) AND (WaterProd = ? OR ? IS NULL AND WaterProd IS " & _
            "NULL)"
        Me.OleDbDeleteCommand1.Connection = Me.Conn
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Lease", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Lease", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Amended", System.Data.OleDb.OleDbType.Boolean, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Amended", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BOM_Inv", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BOM_Inv", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BOM_Inv1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BOM_Inv", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DayProdGas", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DayProdGas", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DayProdGas1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DayProdGas", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DaysProdOil", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DaysProdOil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DaysProdOil1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DaysProdOil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EOM_Inv", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EOM_Inv", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EOM_Inv1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EOM_Inv", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FacilityName", System.Data.OleDb.OleDbType.VarChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FacilityName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FacilityName1", System.Data.OleDb.OleDbType.VarChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FacilityName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GasFlared", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GasFlared", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GasFlared1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GasFlared", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GasProd", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GasProd", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GasProd1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GasProd", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GasPurchaser", System.Data.OleDb.OleDbType.VarChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GasPurchaser", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GasPurchaser1", System.Data.OleDb.OleDbType.VarChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GasPurchaser", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GasSold", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GasSold", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GasSold1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GasSold", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GasUsed", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GasUsed", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GasUsed1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GasUsed", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GasWellsPR", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GasWellsPR", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GasWellsPR1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GasWellsPR", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GasWellsSI", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GasWellsSI", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GasWellsSI1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GasWellsSI", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OilAdj", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OilAdj", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OilAdj1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OilAdj", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OilAdjCode", System.Data.OleDb.OleDbType.VarChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OilAdjCode", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OilAdjCode1", System.Data.OleDb.OleDbType.VarChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OilAdjCode", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OilProd", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OilProd", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OilProd1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OilProd", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OilPurchaser", System.Data.OleDb.OleDbType.VarChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OilPurchaser", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OilPurchaser1", System.Data.OleDb.OleDbType.VarChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OilPurchaser", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OilSold", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OilSold", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OilSold1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OilSold", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OilWellsPR", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OilWellsPR", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OilWellsPR1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OilWellsPR", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OilWellsSI", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OilWellsSI", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OilWellsSI1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OilWellsSI", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WaterDispCode", System.Data.OleDb.OleDbType.VarChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WaterDispCode", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WaterDispCode1", System.Data.OleDb.OleDbType.VarChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WaterDispCode", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WaterDispFacNo", System.Data.OleDb.OleDbType.VarChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WaterDispFacNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WaterDispFacNo1", System.Data.OleDb.OleDbType.VarChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WaterDispFacNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WaterProd", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WaterProd", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WaterProd1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WaterProd", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO Production (Lease, Amended, FacilityName, OilWellsSI, OilWellsPR, Day" & _
            "sProdOil, BOM_Inv, OilProd, OilPurchaser, OilSold, OilAdj, OilAdjCode, EOM_Inv, W" & _
            "aterProd, WaterDispCode, WaterDispFacNo, GasWellsSI, GasWellsPR, DayProdGas, Gas" & _
            "Prod, GasSold, GasPurchaser, GasUsed, GasFlared) VALUES (?, ?, ?, ?, ?, ?, ?, ?," & _
            " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.Conn
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Lease", System.Data.OleDb.OleDbType.[Integer], 0, "Lease"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Amended", System.Data.OleDb.OleDbType.Boolean, 2, "Amended"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("FacilityName", System.Data.OleDb.OleDbType.VarWChar, 255, "FacilityName"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("OilWellsSI", System.Data.OleDb.OleDbType.[Integer], 0, "OilWellsSI"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("OilWellsPR", System.Data.OleDb.OleDbType.[Integer], 0, "OilWellsPR"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DaysProdOil", System.Data.OleDb.OleDbType.[Integer], 0, "DaysProdOil"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("BOM_Inv", System.Data.OleDb.OleDbType.[Integer], 0, "BOM_Inv"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("OilProd", System.Data.OleDb.OleDbType.[Integer], 0, "OilProd"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("OilPurchaser", System.Data.OleDb.OleDbType.VarWChar, 255, "OilPurchaser"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("OilSold", System.Data.OleDb.OleDbType.[Integer], 0, "OilSold"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("OilAdj", System.Data.OleDb.OleDbType.[Integer], 0, "OilAdj"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("OilAdjCode", System.Data.OleDb.OleDbType.VarWChar, 255, "OilAdjCode"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("EOM_Inv", System.Data.OleDb.OleDbType.[Integer], 0, "EOM_Inv"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WaterProd", System.Data.OleDb.OleDbType.[Integer], 0, "WaterProd"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WaterDispCode", System.Data.OleDb.OleDbType.VarWChar, 255, "WaterDispCode"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WaterDispFacNo", System.Data.OleDb.OleDbType.VarWChar, 255, "WaterDispFacNo"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("GasWellsSI", System.Data.OleDb.OleDbType.[Integer], 0, "GasWellsSI"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("GasWellsPR", System.Data.OleDb.OleDbType.[Integer], 0, "GasWellsPR"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DayProdGas", System.Data.OleDb.OleDbType.[Integer], 0, "DayProdGas"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("GasProd", System.Data.OleDb.OleDbType.[Integer], 0, "GasProd"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("GasSold", System.Data.OleDb.OleDbType.[Integer], 0, "GasSold"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("GasPurchaser", System.Data.OleDb.OleDbType.VarWChar, 255, "GasPurchaser"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("GasUsed", System.Data.OleDb.OleDbType.[Integer], 0, "GasUsed"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("GasFlared", System.Data.OleDb.OleDbType.[Integer], 0, "GasFlared"))
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT Lease, Amended, FacilityName, OilWellsSI, OilWellsPR, DaysProdOil, BOM_Inv" & _
            ", OilProd, OilPurchaser, OilSold, OilAdj, OilAdjCode, EOM_Inv, WaterProd, WaterD" & _
            "ispCode, WaterDispFacNo, GasWellsSI, GasWellsPR, DayProdGas, GasProd, GasSold, G" & _
            "asPurchaser, GasUsed, GasFlared FROM Production"
        Me.OleDbSelectCommand1.Connection = Me.Conn
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE Production SET Lease = ?, Amended = ?, FacilityName = ?, OilWellsSI = ?, O" & _
            "ilWellsPR = ?, DaysProdOil = ?, BOM_Inv = ?, OilProd = ?, OilPurchaser = ?, OilSo" & _
            "ld = ?, OilAdj = ?, OilAdjCode = ?, EOM_Inv = ?, WaterProd = ?, WaterDispCode = " & _
            "?, WaterDispFacNo = ?, GasWellsSI = ?, GasWellsPR = ?, DayProdGas = ?, GasProd =" & _
            " ?, GasSold = ?, GasPurchaser = ?, GasUsed = ?, GasFlared = ? WHERE (Lease = ?) A" & _
            "ND (Amended = ?) AND (BOM_Inv = ? OR ? IS NULL AND BOM_Inv IS NULL) AND (DayProd" & _
            "Gas = ? OR ? IS NULL AND DayProdGas IS NULL) AND (DaysProdOil = ? OR ? IS NULL A" & _
            "ND DaysProdOil IS NULL) AND (EOM_Inv = ? OR ? IS NULL AND EOM_Inv IS NULL) AND (" & _
            "FacilityName = ? OR ? IS NULL AND FacilityName IS NULL) AND (GasFlared = ? OR ? " & _
            "IS NULL AND GasFlared IS NULL) AND (GasProd = ? OR ? IS NULL AND GasProd IS NULL" & _
            ") AND (GasPurchaser = ? OR ? IS NULL AND GasPurchaser IS NULL) AND (GasSold = ? " & _
            "OR ? IS NULL AND GasSold IS NULL) AND (GasUsed = ? OR ? IS NULL AND GasUsed IS N" & _
            "ULL) AND (GasWellsPR = ? OR ? IS NULL AND GasWellsPR IS NULL) AND (GasWellsSI = " & _
            "? OR ? IS NULL AND GasWellsSI IS NULL) AND (OilAdj = ? OR ? IS NULL AND OilAdj I" & _
            "S NULL) AND (OilAdjCode = ? OR ? IS NULL AND OilAdjCode IS NULL) AND (OilProd = " & _
            "? OR ? IS NULL AND OilProd IS NULL) AND (OilPurchaser = ? OR ? IS NULL AND OilPu" & _
            "rchaser IS NULL) AND (OilSold = ? OR ? IS NULL AND OilSold IS NULL) AND (OilWell" & _
            "sPR = ? OR ? IS NULL AND OilWellsPR IS NULL) AND (OilWellsSI = ? OR ? IS NULL AN" & _
            "D OilWellsSI IS NULL) AND (WaterDispCode = ? OR ? IS NULL AND WaterDispCode IS N" & _
            "ULL) AND (WaterDispFacNo = ? OR ? IS NULL AND WaterDispFacNo IS NULL) AND (Water" & _
            "Prod = ? OR ? IS NULL AND WaterProd IS NULL); SELECT Lease, Amended, FacilityNam" & _
            "e, OilWellsSI, OilWellsPR, DaysProdOil, BOM_Inv, OilProd, OilPurchaser, OilSold, " & _
            "OilAdj, OilAdjCode, EOM_Inv, WaterProd, WaterDispCode, WaterDispFacNo, GasWellsS" & _
            "I, GasWellsPR, DayProdGas, GasProd, GasSold, GasPurchaser, GasUsed, GasFlared FRO" & _
            "M Production WHERE (Lease = ?)"
        Me.OleDbUpdateCommand1.Connection = Me.Conn
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Lease", System.Data.OleDb.OleDbType.[Integer], 4, "Lease"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Amended", System.Data.OleDb.OleDbType.Boolean, 1, "Amended"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("FacilityName", System.Data.OleDb.OleDbType.VarChar, 255, "FacilityName"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("OilWellsSI", System.Data.OleDb.OleDbType.[Integer], 4, "OilWellsSI"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("OilWellsPR", System.Data.OleDb.OleDbType.[Integer], 4, "OilWellsPR"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DaysProdOil", System.Data.OleDb.OleDbType.[Integer], 4, "DaysProdOil"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("BOM_Inv", System.Data.OleDb.OleDbType.[Integer], 4, "BOM_Inv"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("OilProd", System.Data.OleDb.OleDbType.[Integer], 4, "OilProd"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("OilPurchaser", System.Data.OleDb.OleDbType.VarChar, 255, "OilPurchaser"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("OilSold", System.Data.OleDb.OleDbType.[Integer], 4, "OilSold"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("OilAdj", System.Data.OleDb.OleDbType.[Integer], 4, "OilAdj"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("OilAdjCode", System.Data.OleDb.OleDbType.VarChar, 255, "OilAdjCode"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("EOM_Inv", System.Data.OleDb.OleDbType.[Integer], 4, "EOM_Inv"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WaterProd", System.Data.OleDb.OleDbType.[Integer], 4, "WaterProd"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WaterDispCode", System.Data.OleDb.OleDbType.VarChar, 255, "WaterDispCode"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("WaterDispFacNo", System.Data.OleDb.OleDbType.VarChar, 255, "WaterDispFacNo"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("GasWellsSI", System.Data.OleDb.OleDbType.[Integer], 4, "GasWellsSI"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("GasWellsPR", System.Data.OleDb.OleDbType.[Integer], 4, "GasWellsPR"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("DayProdGas", System.Data.OleDb.OleDbType.[Integer], 4, "DayProdGas"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("GasProd", System.Data.OleDb.OleDbType.[Integer], 4, "GasProd"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("GasSold", System.Data.OleDb.OleDbType.[Integer], 4, "GasSold"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("GasPurchaser", System.Data.OleDb.OleDbType.VarChar, 255, "GasPurchaser"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("GasUsed", System.Data.OleDb.OleDbType.[Integer], 4, "GasUsed"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("GasFlared", System.Data.OleDb.OleDbType.[Integer], 4, "GasFlared"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Lease", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Lease", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Amended", System.Data.OleDb.OleDbType.Boolean, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Amended", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BOM_Inv", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BOM_Inv", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_BOM_Inv1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BOM_Inv", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DayProdGas", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DayProdGas", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DayProdGas1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DayProdGas", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DaysProdOil", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DaysProdOil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_DaysProdOil1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "DaysProdOil", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EOM_Inv", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EOM_Inv", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_EOM_Inv1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "EOM_Inv", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FacilityName", System.Data.OleDb.OleDbType.VarChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FacilityName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_FacilityName1", System.Data.OleDb.OleDbType.VarChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FacilityName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GasFlared", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GasFlared", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GasFlared1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GasFlared", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GasProd", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GasProd", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GasProd1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GasProd", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GasPurchaser", System.Data.OleDb.OleDbType.VarChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GasPurchaser", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GasPurchaser1", System.Data.OleDb.OleDbType.VarChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GasPurchaser", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GasSold", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GasSold", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GasSold1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GasSold", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GasUsed", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GasUsed", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GasUsed1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GasUsed", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GasWellsPR", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GasWellsPR", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GasWellsPR1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GasWellsPR", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GasWellsSI", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GasWellsSI", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GasWellsSI1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GasWellsSI", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OilAdj", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OilAdj", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OilAdj1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OilAdj", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OilAdjCode", System.Data.OleDb.OleDbType.VarChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OilAdjCode", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OilAdjCode1", System.Data.OleDb.OleDbType.VarChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OilAdjCode", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OilProd", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OilProd", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OilProd1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OilProd", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OilPurchaser", System.Data.OleDb.OleDbType.VarChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OilPurchaser", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OilPurchaser1", System.Data.OleDb.OleDbType.VarChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OilPurchaser", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OilSold", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OilSold", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OilSold1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OilSold", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OilWellsPR", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OilWellsPR", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OilWellsPR1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OilWellsPR", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OilWellsSI", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OilWellsSI", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_OilWellsSI1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "OilWellsSI", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WaterDispCode", System.Data.OleDb.OleDbType.VarChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WaterDispCode", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WaterDispCode1", System.Data.OleDb.OleDbType.VarChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WaterDispCode", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WaterDispFacNo", System.Data.OleDb.OleDbType.VarChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WaterDispFacNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WaterDispFacNo1", System.Data.OleDb.OleDbType.VarChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WaterDispFacNo", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WaterProd", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WaterProd", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WaterProd1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WaterProd", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Select_Lease", System.Data.OleDb.OleDbType.[Integer], 4, "Lease"))
        '
        'DADisposal
        '
        Me.DADisposal.DeleteCommand = Me.OleDbDeleteCommand2
        Me.DADisposal.InsertCommand = Me.OleDbInsertCommand2
        Me.DADisposal.SelectCommand = Me.OleDbSelectCommand2
        Me.DADisposal.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Disposal", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("WellID", "WellID"), New System.Data.Common.DataColumnMapping("WellName", "WellName"), New System.Data.Common.DataColumnMapping("Amended", "Amended"), New System.Data.Common.DataColumnMapping("InjQuantity", "InjQuantity")})})
        Me.DADisposal.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = "DELETE FROM Disposal WHERE (WellID = ?) AND (Amended = ? OR ? IS NULL AND Amended" & _
            " IS NULL) AND (InjQuantity = ? OR ? IS NULL AND InjQuantity IS NULL) AND (WellNa" & _
            "me = ? OR ? IS NULL AND WellName IS NULL)"
        Me.OleDbDeleteCommand2.Connection = Me.Conn
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WellID", System.Data.OleDb.OleDbType.VarChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WellID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Amended", System.Data.OleDb.OleDbType.Boolean, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Amended", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Amended1", System.Data.OleDb.OleDbType.Boolean, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Amended", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_InjQuantity", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InjQuantity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_InjQuantity1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InjQuantity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WellName", System.Data.OleDb.OleDbType.VarChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WellName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WellName1", System.Data.OleDb.OleDbType.VarChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WellName", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand2
        '
        Me.OleDbInsertCommand2.CommandText = "INSERT INTO Disposal (WellID, WellName, Amended, InjQuantity) VALUES (?, ?, ?, ?)"
        Me.OleDbInsertCommand2.Connection = Me.Conn
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WellID", System.Data.OleDb.OleDbType.VarWChar, 30, "WellID"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WellName", System.Data.OleDb.OleDbType.VarWChar, 100, "WellName"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Amended", System.Data.OleDb.OleDbType.Boolean, 2, "Amended"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("InjQuantity", System.Data.OleDb.OleDbType.[Integer], 0, "InjQuantity"))
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT WellID, WellName, Amended, InjQuantity FROM Disposal"
        Me.OleDbSelectCommand2.Connection = Me.Conn
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.CommandText = "UPDATE Disposal SET WellID = ?, WellName = ?, Amended = ?, InjQuantity = ? WHERE " & _
            "(WellID = ?) AND (Amended = ? OR ? IS NULL AND Amended IS NULL) AND (InjQuantity" & _
            " = ? OR ? IS NULL AND InjQuantity IS NULL) AND (WellName = ? OR ? IS NULL AND We" & _
            "llName IS NULL); SELECT WellID, WellName, Amended, InjQuantity FROM Disposal WHER" & _
            "E (WellID = ?)"
        Me.OleDbUpdateCommand2.Connection = Me.Conn
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WellID", System.Data.OleDb.OleDbType.VarChar, 30, "WellID"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("WellName", System.Data.OleDb.OleDbType.VarChar, 100, "WellName"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Amended", System.Data.OleDb.OleDbType.Boolean, 1, "Amended"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("InjQuantity", System.Data.OleDb.OleDbType.[Integer], 4, "InjQuantity"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WellID", System.Data.OleDb.OleDbType.VarChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WellID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Amended", System.Data.OleDb.OleDbType.Boolean, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Amended", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Amended1", System.Data.OleDb.OleDbType.Boolean, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Amended", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_InjQuantity", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InjQuantity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_InjQuantity1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InjQuantity", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WellName", System.Data.OleDb.OleDbType.VarChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WellName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WellName1", System.Data.OleDb.OleDbType.VarChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WellName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Select_WellID", System.Data.OleDb.OleDbType.VarChar, 30, "WellID"))
        '
        'DADisposalActivity
        '
        Me.DADisposalActivity.DeleteCommand = Me.OleDbDeleteCommand3
        Me.DADisposalActivity.InsertCommand = Me.OleDbInsertCommand3
        Me.DADisposalActivity.SelectCommand = Me.OleDbSelectCommand3
        Me.DADisposalActivity.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "DisposalActivity", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("WellID", "WellID"), New System.Data.Common.DataColumnMapping("InjDate", "InjDate"), New System.Data.Common.DataColumnMapping("InjPress", "InjPress"), New System.Data.Common.DataColumnMapping("AnnPress", "AnnPress"), New System.Data.Common.DataColumnMapping("SurfPress", "SurfPress")})})
        Me.DADisposalActivity.UpdateCommand = Me.OleDbUpdateCommand3
        '
        'OleDbDeleteCommand3
        '
        Me.OleDbDeleteCommand3.CommandText = "DELETE FROM DisposalActivity WHERE (InjDate = ?) AND (WellID = ?) AND (AnnPress =" & _
            " ? OR ? IS NULL AND AnnPress IS NULL) AND (InjPress = ? OR ? IS NULL AND InjPress" & _
            " IS NULL) AND (SurfPress = ? OR ? IS NULL AND SurfPress IS NULL)"
        Me.OleDbDeleteCommand3.Connection = Me.Conn
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_InjDate", System.Data.OleDb.OleDbType.DBTimeStamp, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InjDate", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WellID", System.Data.OleDb.OleDbType.VarChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WellID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AnnPress", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AnnPress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AnnPress1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AnnPress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_InjPress", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InjPress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_InjPress1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InjPress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SurfPress", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SurfPress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SurfPress1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SurfPress", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand3
        '
        Me.OleDbInsertCommand3.CommandText = "INSERT INTO DisposalActivity (WellID, InjDate, InjPress, AnnPress, SurfPress) VAL" & _
            "UES (?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand3.Connection = Me.Conn
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("WellID", System.Data.OleDb.OleDbType.VarWChar, 30, "WellID"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("InjDate", System.Data.OleDb.OleDbType.DBDate, 0, "InjDate"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("InjPress", System.Data.OleDb.OleDbType.[Integer], 0, "InjPress"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("AnnPress", System.Data.OleDb.OleDbType.[Integer], 0, "AnnPress"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SurfPress", System.Data.OleDb.OleDbType.[Integer], 0, "SurfPress"))
        '
        'OleDbSelectCommand3
        '
        Me.OleDbSelectCommand3.CommandText = "SELECT WellID, InjDate, InjPress, AnnPress, SurfPress FROM DisposalActivity"
        Me.OleDbSelectCommand3.Connection = Me.Conn
        '
        'OleDbUpdateCommand3
        '
        Me.OleDbUpdateCommand3.CommandText = "UPDATE DisposalActivity SET WellID = ?, InjDate = ?, InjPress = ?, AnnPress = ?, " & _
            "SurfPress = ? WHERE (InjDate = ?) AND (WellID = ?) AND (AnnPress = ? OR ? IS NULL" & _
            " AND AnnPress IS NULL) AND (InjPress = ? OR ? IS NULL AND InjPress IS NULL) AND " & _
            "(SurfPress = ? OR ? IS NULL AND SurfPress IS NULL); SELECT WellID, InjDate, InjP" & _
            "ress, AnnPress, SurfPress FROM DisposalActivity WHERE (InjDate = ?) AND (WellID " & _
            "= ?)"
        Me.OleDbUpdateCommand3.Connection = Me.Conn
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("WellID", System.Data.OleDb.OleDbType.VarChar, 30, "WellID"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("InjDate", System.Data.OleDb.OleDbType.DBTimeStamp, 8, "InjDate"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("InjPress", System.Data.OleDb.OleDbType.[Integer], 4, "InjPress"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("AnnPress", System.Data.OleDb.OleDbType.[Integer], 4, "AnnPress"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SurfPress", System.Data.OleDb.OleDbType.[Integer], 4, "SurfPress"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_InjDate", System.Data.OleDb.OleDbType.DBTimeStamp, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InjDate", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WellID", System.Data.OleDb.OleDbType.VarChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WellID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AnnPress", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AnnPress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_AnnPress1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "AnnPress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_InjPress", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InjPress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_InjPress1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InjPress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SurfPress", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SurfPress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SurfPress1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SurfPress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Select_InjDate", System.Data.OleDb.OleDbType.DBTimeStamp, 8, "InjDate"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Select_WellID", System.Data.OleDb.OleDbType.VarChar, 30, "WellID"))
        '
        'DAInjection
        '
        Me.DAInjection.DeleteCommand = Me.OleDbDeleteCommand4
        Me.DAInjection.InsertCommand = Me.OleDbInsertCommand4
        Me.DAInjection.SelectCommand = Me.OleDbSelectCommand4
        Me.DAInjection.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Injection", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ProjectID", "ProjectID"), New System.Data.Common.DataColumnMapping("ProjectName", "ProjectName"), New System.Data.Common.DataColumnMapping("Amended", "Amended"), New System.Data.Common.DataColumnMapping("WellsAI", "WellsAI"), New System.Data.Common.DataColumnMapping("WellsSI", "WellsSI"), New System.Data.Common.DataColumnMapping("WaterQty", "WaterQty")})})
        Me.DAInjection.UpdateCommand = Me.OleDbUpdateCommand4
        '
        'OleDbDeleteCommand4
        '
        Me.OleDbDeleteCommand4.CommandText = "DELETE FROM Injection WHERE (ProjectID = ?) AND (Amended = ? OR ? IS NULL AND Ame" & _
            "nded IS NULL) AND (ProjectName = ? OR ? IS NULL AND ProjectName IS NULL) AND (Wa" & _
            "terQty = ? OR ? IS NULL AND WaterQty IS NULL) AND (WellsAI = ? OR ? IS NULL AND " & _
            "WellsAI IS NULL) AND (WellsSI = ? OR ? IS NULL AND WellsSI IS NULL)"
        Me.OleDbDeleteCommand4.Connection = Me.Conn
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ProjectID", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ProjectID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Amended", System.Data.OleDb.OleDbType.Boolean, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Amended", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Amended1", System.Data.OleDb.OleDbType.Boolean, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Amended", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ProjectName", System.Data.OleDb.OleDbType.VarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ProjectName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ProjectName1", System.Data.OleDb.OleDbType.VarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ProjectName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WaterQty", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WaterQty", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WaterQty1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WaterQty", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WellsAI", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WellsAI", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WellsAI1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WellsAI", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WellsSI", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WellsSI", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WellsSI1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WellsSI", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand4
        '
        Me.OleDbInsertCommand4.CommandText = "INSERT INTO Injection (ProjectID, ProjectName, Amended, WellsAI, WellsSI, WaterQty" & _
            ") VALUES (?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand4.Connection = Me.Conn
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ProjectID", System.Data.OleDb.OleDbType.[Integer], 0, "ProjectID"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ProjectName", System.Data.OleDb.OleDbType.VarWChar, 50, "ProjectName"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Amended", System.Data.OleDb.OleDbType.Boolean, 2, "Amended"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("WellsAI", System.Data.OleDb.OleDbType.[Integer], 0, "WellsAI"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("WellsSI", System.Data.OleDb.OleDbType.[Integer], 0, "WellsSI"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("WaterQty", System.Data.OleDb.OleDbType.[Integer], 0, "WaterQty"))
        '
        'OleDbSelectCommand4
        '
        Me.OleDbSelectCommand4.CommandText = "SELECT ProjectID, ProjectName, Amended, WellsAI, WellsSI, WaterQty FROM Injection"
        Me.OleDbSelectCommand4.Connection = Me.Conn
        '
        'OleDbUpdateCommand4
        '
        Me.OleDbUpdateCommand4.CommandText = "UPDATE Injection SET ProjectID = ?, ProjectName = ?, Amended = ?, WellsAI = ?, We" & _
            "llsSI = ?, WaterQty = ? WHERE (ProjectID = ?) AND (Amended = ? OR ? IS NULL AND " & _
            "Amended IS NULL) AND (ProjectName = ? OR ? IS NULL AND ProjectName IS NULL) AND " & _
            "(WaterQty = ? OR ? IS NULL AND WaterQty IS NULL) AND (WellsAI = ? OR ? IS NULL A" & _
            "ND WellsAI IS NULL) AND (WellsSI = ? OR ? IS NULL AND WellsSI IS NULL); SELECT Pr" & _
            "ojectID, ProjectName, Amended, WellsAI, WellsSI, WaterQty FROM Injection WHERE (" & _
            "ProjectID = ?)"
        Me.OleDbUpdateCommand4.Connection = Me.Conn
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ProjectID", System.Data.OleDb.OleDbType.[Integer], 4, "ProjectID"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("ProjectName", System.Data.OleDb.OleDbType.VarChar, 50, "ProjectName"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Amended", System.Data.OleDb.OleDbType.Boolean, 1, "Amended"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("WellsAI", System.Data.OleDb.OleDbType.[Integer], 4, "WellsAI"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("WellsSI", System.Data.OleDb.OleDbType.[Integer], 4, "WellsSI"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("WaterQty", System.Data.OleDb.OleDbType.[Integer], 4, "WaterQty"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ProjectID", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ProjectID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Amended", System.Data.OleDb.OleDbType.Boolean, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Amended", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Amended1", System.Data.OleDb.OleDbType.Boolean, 1, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Amended", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ProjectName", System.Data.OleDb.OleDbType.VarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ProjectName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ProjectName1", System.Data.OleDb.OleDbType.VarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ProjectName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WaterQty", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WaterQty", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WaterQty1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WaterQty", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WellsAI", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WellsAI", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WellsAI1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WellsAI", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WellsSI", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WellsSI", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WellsSI1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WellsSI", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Select_ProjectID", System.Data.OleDb.OleDbType.[Integer], 4, "ProjectID"))
        '
        'DAInjectionWells
        '
        Me.DAInjectionWells.DeleteCommand = Me.OleDbDeleteCommand5
        Me.DAInjectionWells.InsertCommand = Me.OleDbInsertCommand5
        Me.DAInjectionWells.SelectCommand = Me.OleDbSelectCommand5
        Me.DAInjectionWells.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "InjectionWells", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ProjectID", "ProjectID"), New System.Data.Common.DataColumnMapping("WellID", "WellID"), New System.Data.Common.DataColumnMapping("WellName", "WellName"), New System.Data.Common.DataColumnMapping("InjPressDate", "InjPressDate"), New System.Data.Common.DataColumnMapping("TubingString", "TubingString"), New System.Data.Common.DataColumnMapping("TubingCasing", "TubingCasing"), New System.Data.Common.DataColumnMapping("LongString", "LongString")})})
        Me.DAInjectionWells.UpdateCommand = Me.OleDbUpdateCommand5
        '
        'OleDbDeleteCommand5
        '
        Me.OleDbDeleteCommand5.CommandText = "DELETE FROM InjectionWells WHERE (ProjectID = ?) AND (WellID = ?) AND (InjPressDa" & _
            "te = ? OR ? IS NULL AND InjPressDate IS NULL) AND (LongString = ? OR ? IS NULL A" & _
            "ND LongString IS NULL) AND (TubingCasing = ? OR ? IS NULL AND TubingCasing IS NU" & _
            "LL) AND (TubingString = ? OR ? IS NULL AND TubingString IS NULL) AND (WellName =" & _
            " ? OR ? IS NULL AND WellName IS NULL)"
        Me.OleDbDeleteCommand5.Connection = Me.Conn
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ProjectID", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ProjectID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WellID", System.Data.OleDb.OleDbType.VarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WellID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_InjPressDate", System.Data.OleDb.OleDbType.DBTimeStamp, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InjPressDate", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_InjPressDate1", System.Data.OleDb.OleDbType.DBTimeStamp, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InjPressDate", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LongString", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LongString", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LongString1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LongString", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TubingCasing", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TubingCasing", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TubingCasing1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TubingCasing", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TubingString", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TubingString", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TubingString1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TubingString", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WellName", System.Data.OleDb.OleDbType.VarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WellName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WellName1", System.Data.OleDb.OleDbType.VarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WellName", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand5
        '
        Me.OleDbInsertCommand5.CommandText = "INSERT INTO InjectionWells (ProjectID, WellID, WellName, InjPressDate, TubingStrin" & _
            "g, TubingCasing, LongString) VALUES (?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand5.Connection = Me.Conn
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("ProjectID", System.Data.OleDb.OleDbType.[Integer], 0, "ProjectID"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("WellID", System.Data.OleDb.OleDbType.VarWChar, 50, "WellID"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("WellName", System.Data.OleDb.OleDbType.VarWChar, 50, "WellName"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("InjPressDate", System.Data.OleDb.OleDbType.DBDate, 0, "InjPressDate"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("TubingString", System.Data.OleDb.OleDbType.[Integer], 0, "TubingString"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("TubingCasing", System.Data.OleDb.OleDbType.[Integer], 0, "TubingCasing"))
        Me.OleDbInsertCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("LongString", System.Data.OleDb.OleDbType.[Integer], 0, "LongString"))
        '
        'OleDbSelectCommand5
        '
        Me.OleDbSelectCommand5.CommandText = "SELECT ProjectID, WellID, WellName, InjPressDate, TubingString, TubingCasing, Lon" & _
            "gString FROM InjectionWells"
        Me.OleDbSelectCommand5.Connection = Me.Conn
        '
        'OleDbUpdateCommand5
        '
        Me.OleDbUpdateCommand5.CommandText = "UPDATE InjectionWells SET ProjectID = ?, WellID = ?, WellName = ?, InjPressDate = " & _
            "?, TubingString = ?, TubingCasing = ?, LongString = ? WHERE (ProjectID = ?) AND (" & _
            "WellID = ?) AND (InjPressDate = ? OR ? IS NULL AND InjPressDate IS NULL) AND (Lo" & _
            "ngString = ? OR ? IS NULL AND LongString IS NULL) AND (TubingCasing = ? OR ? IS " & _
            "NULL AND TubingCasing IS NULL) AND (TubingString = ? OR ? IS NULL AND TubingStri" & _
            "ng IS NULL) AND (WellName = ? OR ? IS NULL AND WellName IS NULL); SELECT ProjectI" & _
            "D, WellID, WellName, InjPressDate, TubingString, TubingCasing, LongString FROM In" & _
            "jectionWells WHERE (ProjectID = ?) AND (WellID = ?)"
        Me.OleDbUpdateCommand5.Connection = Me.Conn
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("ProjectID", System.Data.OleDb.OleDbType.[Integer], 4, "ProjectID"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("WellID", System.Data.OleDb.OleDbType.VarChar, 50, "WellID"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("WellName", System.Data.OleDb.OleDbType.VarChar, 50, "WellName"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("InjPressDate", System.Data.OleDb.OleDbType.DBTimeStamp, 8, "InjPressDate"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("TubingString", System.Data.OleDb.OleDbType.[Integer], 4, "TubingString"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("TubingCasing", System.Data.OleDb.OleDbType.[Integer], 4, "TubingCasing"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("LongString", System.Data.OleDb.OleDbType.[Integer], 4, "LongString"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ProjectID", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ProjectID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WellID", System.Data.OleDb.OleDbType.VarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WellID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_InjPressDate", System.Data.OleDb.OleDbType.DBTimeStamp, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InjPressDate", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_InjPressDate1", System.Data.OleDb.OleDbType.DBTimeStamp, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "InjPressDate", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LongString", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LongString", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_LongString1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LongString", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TubingCasing", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TubingCasing", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TubingCasing1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TubingCasing", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TubingString", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TubingString", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_TubingString1", System.Data.OleDb.OleDbType.[Integer], 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TubingString", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WellName", System.Data.OleDb.OleDbType.VarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WellName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_WellName1", System.Data.OleDb.OleDbType.VarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WellName", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Select_ProjectID", System.Data.OleDb.OleDbType.[Integer], 4, "ProjectID"))
        Me.OleDbUpdateCommand5.Parameters.Add(New System.Data.OleDb.OleDbParameter("Select_WellID", System.Data.OleDb.OleDbType.VarChar, 50, "WellID"))
        '
        'Msg
        '
        Me.Msg.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Msg.Location = New System.Drawing.Point(0, 136)
        Me.Msg.Name = "Msg"
        Me.Msg.Size = New System.Drawing.Size(720, 336)
        Me.Msg.TabIndex = 4
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "xml"
        Me.SaveFileDialog1.Filter = "XML File|*.xml"
        Me.SaveFileDialog1.Title = "XML Dataset File to Create"
        '
        'DsNE1
        '
        Me.DsNE1.DataSetName = "dsNe"
        Me.DsNE1.Locale = New System.Globalization.CultureInfo("en-US")
        '
        'dseReport
        '
        Me.dseReport.DataSetName = "DataSet1"
        Me.dseReport.Locale = New System.Globalization.CultureInfo("en-US")
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = "xml"
        Me.OpenFileDialog1.Filter = "XML files|*.xml"
        Me.OpenFileDialog1.Title = "Select the XML Dataset File to Export"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.MenuItem1})
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuClearDatabase, Me.MenuCreateAccess})
        Me.MenuItem2.Text = "Database"
        '
        'MenuClearDatabase
        '
        Me.MenuClearDatabase.Index = 0
        Me.MenuClearDatabase.Text = "Clear Database Tables"
        '
        'MenuCreateAccess
        '
        Me.MenuCreateAccess.Index = 1
        Me.MenuCreateAccess.Text = "Create Access Database"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 1
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MnuOnline})
        Me.MenuItem1.Text = "Help"
        '
        'MnuOnline
        '
        Me.MnuOnline.Index = 0
        Me.MnuOnline.Text = "Online Documentation"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(112, 64)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Futura Md BT", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(64, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 23)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "SQL"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Futura Md BT", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(136, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 23)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "XML"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Futura Md BT", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(312, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 23)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "XML"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Futura Md BT", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(392, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 23)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "SQL"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(368, 64)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(24, 16)
        Me.PictureBox2.TabIndex = 10
        Me.PictureBox2.TabStop = False
        '
        'DACompany
        '
        Me.DACompany.DeleteCommand = Me.OleDbDeleteCommand6
        Me.DACompany.InsertCommand = Me.OleDbInsertCommand6
        Me.DACompany.SelectCommand = Me.OleDbSelectCommand6
        Me.DACompany.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Company", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("CompanyID", "CompanyID"), New System.Data.Common.DataColumnMapping("ReportPeriod", "ReportPeriod")})})
        Me.DACompany.UpdateCommand = Me.OleDbUpdateCommand6
        '
        'OleDbDeleteCommand6
        '
        Me.OleDbDeleteCommand6.CommandText = "DELETE FROM Company WHERE (CompanyID = ?) AND (ReportPeriod = ?)"
        Me.OleDbDeleteCommand6.Connection = Me.Conn
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompanyID", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompanyID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ReportPeriod", System.Data.OleDb.OleDbType.VarWChar, 7, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ReportPeriod", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand6
        '
        Me.OleDbInsertCommand6.CommandText = "INSERT INTO Company (CompanyID, ReportPeriod) VALUES (?, ?)"
        Me.OleDbInsertCommand6.Connection = Me.Conn
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompanyID", System.Data.OleDb.OleDbType.VarWChar, 50, "CompanyID"))
        Me.OleDbInsertCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("ReportPeriod", System.Data.OleDb.OleDbType.VarWChar, 7, "ReportPeriod"))
        '
        'OleDbSelectCommand6
        '
        Me.OleDbSelectCommand6.CommandText = "SELECT CompanyID, ReportPeriod FROM Company"
        Me.OleDbSelectCommand6.Connection = Me.Conn
        '
        'OleDbUpdateCommand6
        '
        Me.OleDbUpdateCommand6.CommandText = "UPDATE Company SET CompanyID = ?, ReportPeriod = ? WHERE (CompanyID = ?) AND (Rep" & _
            "ortPeriod = ?)"
        Me.OleDbUpdateCommand6.Connection = Me.Conn
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("CompanyID", System.Data.OleDb.OleDbType.VarWChar, 50, "CompanyID"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("ReportPeriod", System.Data.OleDb.OleDbType.VarWChar, 7, "ReportPeriod"))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_CompanyID", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CompanyID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand6.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ReportPeriod", System.Data.OleDb.OleDbType.VarWChar, 7, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ReportPeriod", System.Data.DataRowVersion.Original, Nothing))
        '
        'StatusBar
        '
        Me.StatusBar.Location = New System.Drawing.Point(0, 479)
        Me.StatusBar.Name = "StatusBar"
        UltraStatusPanel1.Key = "Msg"
        UltraStatusPanel1.SizingMode = Infragistics.Win.UltraWinStatusBar.PanelSizingMode.Spring
        UltraStatusPanel2.Key = "Progress"
        UltraStatusPanel2.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.ProgressBar
        UltraStatusPanel2.Visible = False
        UltraStatusPanel2.Width = 150
        Me.StatusBar.Panels.AddRange(New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel() {UltraStatusPanel1, UltraStatusPanel2})
        Me.StatusBar.Size = New System.Drawing.Size(720, 23)
        Me.StatusBar.TabIndex = 13
        '
        'FrmImport
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(720, 502)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cmdSaveConn)
        Me.Controls.Add(Me.CmdExport)
        Me.Controls.Add(Me.Msg)
        Me.Controls.Add(Me.cmdImport)
        Me.Controls.Add(Me.cmdBuildConn)
        Me.Controls.Add(Me.ConnString)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "FrmImport"
        Me.Text = "Exchange Production Data with Operator Database"
        CType(Me.DsNE1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dseReport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
