<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class pertanyaan
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(pertanyaan))
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
        Me.Ds_solusi1 = New PELDAREL.ds_solusi
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.pic1 = New System.Windows.Forms.PictureBox
        Me.pic2 = New System.Windows.Forms.PictureBox
        Me.pic3 = New System.Windows.Forms.PictureBox
        Me.pic4 = New System.Windows.Forms.PictureBox
        Me.pic5 = New System.Windows.Forms.PictureBox
        Me.pic6 = New System.Windows.Forms.PictureBox
        Me.pic8 = New System.Windows.Forms.PictureBox
        Me.pic9 = New System.Windows.Forms.PictureBox
        Me.pic7 = New System.Windows.Forms.PictureBox
        Me.pic10 = New System.Windows.Forms.PictureBox
        Me.pic11 = New System.Windows.Forms.PictureBox
        Me.pic12 = New System.Windows.Forms.PictureBox
        Me.pic13 = New System.Windows.Forms.PictureBox
        Me.pic15 = New System.Windows.Forms.PictureBox
        Me.pic16 = New System.Windows.Forms.PictureBox
        Me.pic17 = New System.Windows.Forms.PictureBox
        Me.pic18 = New System.Windows.Forms.PictureBox
        Me.pic19 = New System.Windows.Forms.PictureBox
        Me.pic20 = New System.Windows.Forms.PictureBox
        Me.pic21 = New System.Windows.Forms.PictureBox
        Me.pic22 = New System.Windows.Forms.PictureBox
        Me.pic14 = New System.Windows.Forms.PictureBox
        Me.pic23 = New System.Windows.Forms.PictureBox
        Me.pic24 = New System.Windows.Forms.PictureBox
        Me.pic25 = New System.Windows.Forms.PictureBox
        Me.pic26 = New System.Windows.Forms.PictureBox
        Me.pic27 = New System.Windows.Forms.PictureBox
        Me.pic28 = New System.Windows.Forms.PictureBox
        Me.pic29 = New System.Windows.Forms.PictureBox
        Me.pic30 = New System.Windows.Forms.PictureBox
        Me.pic31 = New System.Windows.Forms.PictureBox
        Me.pic32 = New System.Windows.Forms.PictureBox
        Me.pic33 = New System.Windows.Forms.PictureBox
        Me.pic34 = New System.Windows.Forms.PictureBox
        Me.pic35 = New System.Windows.Forms.PictureBox
        Me.pic36 = New System.Windows.Forms.PictureBox
        Me.pic37 = New System.Windows.Forms.PictureBox
        Me.pic38 = New System.Windows.Forms.PictureBox
        Me.pic39 = New System.Windows.Forms.PictureBox
        Me.pic40 = New System.Windows.Forms.PictureBox
        Me.pic41 = New System.Windows.Forms.PictureBox
        Me.pic42 = New System.Windows.Forms.PictureBox
        Me.pic43 = New System.Windows.Forms.PictureBox
        Me.pic44 = New System.Windows.Forms.PictureBox
        Me.pic45 = New System.Windows.Forms.PictureBox
        Me.pic46 = New System.Windows.Forms.PictureBox
        Me.pic47 = New System.Windows.Forms.PictureBox
        Me.pic48 = New System.Windows.Forms.PictureBox
        Me.pic49 = New System.Windows.Forms.PictureBox
        Me.pic50 = New System.Windows.Forms.PictureBox
        CType(Me.Ds_solusi1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic50, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGray
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(679, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(59, 23)
        Me.Button3.TabIndex = 5
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ControlDark
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(739, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(28, 23)
        Me.Button2.TabIndex = 4
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ControlDark
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(768, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(28, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Maroon
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.SystemColors.Control
        Me.Button4.Location = New System.Drawing.Point(647, 460)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(105, 41)
        Me.Button4.TabIndex = 6
        Me.Button4.Text = "Selanjutnya"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Transparent
        Me.Button5.BackgroundImage = CType(resources.GetObject("Button5.BackgroundImage"), System.Drawing.Image)
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Maroon
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.SystemColors.Control
        Me.Button5.Location = New System.Drawing.Point(536, 460)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(105, 41)
        Me.Button5.TabIndex = 7
        Me.Button5.Text = "Kembali"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT        solusi.*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            solusi"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\db_solusi.mdb;Persis" & _
            "t Security Info=True"
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO `solusi` (`state`, `tanya1`, `tanya2`, `iya`, `tidak`, `next_iya`, `" & _
            "next_tidak`, `back`) VALUES (?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("state", System.Data.OleDb.OleDbType.[Integer], 0, "state"), New System.Data.OleDb.OleDbParameter("tanya1", System.Data.OleDb.OleDbType.VarWChar, 0, "tanya1"), New System.Data.OleDb.OleDbParameter("tanya2", System.Data.OleDb.OleDbType.LongVarWChar, 0, "tanya2"), New System.Data.OleDb.OleDbParameter("iya", System.Data.OleDb.OleDbType.VarWChar, 0, "iya"), New System.Data.OleDb.OleDbParameter("tidak", System.Data.OleDb.OleDbType.VarWChar, 0, "tidak"), New System.Data.OleDb.OleDbParameter("next_iya", System.Data.OleDb.OleDbType.[Integer], 0, "next_iya"), New System.Data.OleDb.OleDbParameter("next_tidak", System.Data.OleDb.OleDbType.[Integer], 0, "next_tidak"), New System.Data.OleDb.OleDbParameter("back", System.Data.OleDb.OleDbType.[Integer], 0, "back")})
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = resources.GetString("OleDbUpdateCommand1.CommandText")
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("state", System.Data.OleDb.OleDbType.[Integer], 0, "state"), New System.Data.OleDb.OleDbParameter("tanya1", System.Data.OleDb.OleDbType.VarWChar, 0, "tanya1"), New System.Data.OleDb.OleDbParameter("tanya2", System.Data.OleDb.OleDbType.LongVarWChar, 0, "tanya2"), New System.Data.OleDb.OleDbParameter("iya", System.Data.OleDb.OleDbType.VarWChar, 0, "iya"), New System.Data.OleDb.OleDbParameter("tidak", System.Data.OleDb.OleDbType.VarWChar, 0, "tidak"), New System.Data.OleDb.OleDbParameter("next_iya", System.Data.OleDb.OleDbType.[Integer], 0, "next_iya"), New System.Data.OleDb.OleDbParameter("next_tidak", System.Data.OleDb.OleDbType.[Integer], 0, "next_tidak"), New System.Data.OleDb.OleDbParameter("back", System.Data.OleDb.OleDbType.[Integer], 0, "back"), New System.Data.OleDb.OleDbParameter("Original_state", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "state", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_tanya1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "tanya1", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_tanya1", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "tanya1", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_iya", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "iya", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_iya", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "iya", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_tidak", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "tidak", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_tidak", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "tidak", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_next_iya", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "next_iya", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_next_iya", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "next_iya", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_next_tidak", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "next_tidak", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_next_tidak", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "next_tidak", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_back", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "back", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_back", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "back", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = resources.GetString("OleDbDeleteCommand1.CommandText")
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_state", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "state", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_tanya1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "tanya1", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_tanya1", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "tanya1", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_iya", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "iya", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_iya", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "iya", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_tidak", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "tidak", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_tidak", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "tidak", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_next_iya", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "next_iya", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_next_iya", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "next_iya", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_next_tidak", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "next_tidak", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_next_tidak", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "next_tidak", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_back", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "back", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_back", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "back", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.DeleteCommand = Me.OleDbDeleteCommand1
        Me.OleDbDataAdapter1.InsertCommand = Me.OleDbInsertCommand1
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "solusi", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("state", "state"), New System.Data.Common.DataColumnMapping("tanya1", "tanya1"), New System.Data.Common.DataColumnMapping("tanya2", "tanya2"), New System.Data.Common.DataColumnMapping("iya", "iya"), New System.Data.Common.DataColumnMapping("tidak", "tidak"), New System.Data.Common.DataColumnMapping("next_iya", "next_iya"), New System.Data.Common.DataColumnMapping("next_tidak", "next_tidak"), New System.Data.Common.DataColumnMapping("back", "back")})})
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'Ds_solusi1
        '
        Me.Ds_solusi1.DataSetName = "ds_solusi"
        Me.Ds_solusi1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Control
        Me.Label1.Location = New System.Drawing.Point(271, 185)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(436, 54)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Pertanyaan 1"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.Control
        Me.Label2.Location = New System.Drawing.Point(273, 253)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(434, 182)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Pertanyaan 2"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.SystemColors.Control
        Me.RadioButton1.Location = New System.Drawing.Point(275, 350)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(81, 19)
        Me.RadioButton1.TabIndex = 10
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Pilihan Iya"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.SystemColors.Control
        Me.RadioButton2.Location = New System.Drawing.Point(275, 376)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(96, 19)
        Me.RadioButton2.TabIndex = 11
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Pilihan Tidak"
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'Timer2
        '
        '
        'pic1
        '
        Me.pic1.BackColor = System.Drawing.Color.Transparent
        Me.pic1.Image = CType(resources.GetObject("pic1.Image"), System.Drawing.Image)
        Me.pic1.Location = New System.Drawing.Point(65, 214)
        Me.pic1.Name = "pic1"
        Me.pic1.Size = New System.Drawing.Size(185, 210)
        Me.pic1.TabIndex = 12
        Me.pic1.TabStop = False
        Me.pic1.Visible = False
        '
        'pic2
        '
        Me.pic2.BackColor = System.Drawing.Color.Transparent
        Me.pic2.Image = CType(resources.GetObject("pic2.Image"), System.Drawing.Image)
        Me.pic2.Location = New System.Drawing.Point(65, 214)
        Me.pic2.Name = "pic2"
        Me.pic2.Size = New System.Drawing.Size(185, 210)
        Me.pic2.TabIndex = 13
        Me.pic2.TabStop = False
        Me.pic2.Visible = False
        '
        'pic3
        '
        Me.pic3.BackColor = System.Drawing.Color.Transparent
        Me.pic3.Image = CType(resources.GetObject("pic3.Image"), System.Drawing.Image)
        Me.pic3.Location = New System.Drawing.Point(65, 214)
        Me.pic3.Name = "pic3"
        Me.pic3.Size = New System.Drawing.Size(185, 210)
        Me.pic3.TabIndex = 14
        Me.pic3.TabStop = False
        Me.pic3.Visible = False
        '
        'pic4
        '
        Me.pic4.BackColor = System.Drawing.Color.Transparent
        Me.pic4.Image = CType(resources.GetObject("pic4.Image"), System.Drawing.Image)
        Me.pic4.Location = New System.Drawing.Point(65, 214)
        Me.pic4.Name = "pic4"
        Me.pic4.Size = New System.Drawing.Size(185, 210)
        Me.pic4.TabIndex = 15
        Me.pic4.TabStop = False
        Me.pic4.Visible = False
        '
        'pic5
        '
        Me.pic5.BackColor = System.Drawing.Color.Transparent
        Me.pic5.Image = CType(resources.GetObject("pic5.Image"), System.Drawing.Image)
        Me.pic5.Location = New System.Drawing.Point(65, 214)
        Me.pic5.Name = "pic5"
        Me.pic5.Size = New System.Drawing.Size(185, 210)
        Me.pic5.TabIndex = 16
        Me.pic5.TabStop = False
        Me.pic5.Visible = False
        '
        'pic6
        '
        Me.pic6.BackColor = System.Drawing.Color.Transparent
        Me.pic6.Image = CType(resources.GetObject("pic6.Image"), System.Drawing.Image)
        Me.pic6.Location = New System.Drawing.Point(65, 214)
        Me.pic6.Name = "pic6"
        Me.pic6.Size = New System.Drawing.Size(185, 210)
        Me.pic6.TabIndex = 17
        Me.pic6.TabStop = False
        Me.pic6.Visible = False
        '
        'pic8
        '
        Me.pic8.BackColor = System.Drawing.Color.Transparent
        Me.pic8.Image = CType(resources.GetObject("pic8.Image"), System.Drawing.Image)
        Me.pic8.Location = New System.Drawing.Point(65, 214)
        Me.pic8.Name = "pic8"
        Me.pic8.Size = New System.Drawing.Size(185, 210)
        Me.pic8.TabIndex = 18
        Me.pic8.TabStop = False
        Me.pic8.Visible = False
        '
        'pic9
        '
        Me.pic9.BackColor = System.Drawing.Color.Transparent
        Me.pic9.Image = CType(resources.GetObject("pic9.Image"), System.Drawing.Image)
        Me.pic9.Location = New System.Drawing.Point(65, 214)
        Me.pic9.Name = "pic9"
        Me.pic9.Size = New System.Drawing.Size(185, 210)
        Me.pic9.TabIndex = 19
        Me.pic9.TabStop = False
        Me.pic9.Visible = False
        '
        'pic7
        '
        Me.pic7.BackColor = System.Drawing.Color.Transparent
        Me.pic7.Image = CType(resources.GetObject("pic7.Image"), System.Drawing.Image)
        Me.pic7.Location = New System.Drawing.Point(65, 214)
        Me.pic7.Name = "pic7"
        Me.pic7.Size = New System.Drawing.Size(185, 210)
        Me.pic7.TabIndex = 20
        Me.pic7.TabStop = False
        Me.pic7.Visible = False
        '
        'pic10
        '
        Me.pic10.BackColor = System.Drawing.Color.Transparent
        Me.pic10.Image = CType(resources.GetObject("pic10.Image"), System.Drawing.Image)
        Me.pic10.Location = New System.Drawing.Point(65, 214)
        Me.pic10.Name = "pic10"
        Me.pic10.Size = New System.Drawing.Size(185, 210)
        Me.pic10.TabIndex = 21
        Me.pic10.TabStop = False
        Me.pic10.Visible = False
        '
        'pic11
        '
        Me.pic11.BackColor = System.Drawing.Color.Transparent
        Me.pic11.Image = CType(resources.GetObject("pic11.Image"), System.Drawing.Image)
        Me.pic11.Location = New System.Drawing.Point(65, 214)
        Me.pic11.Name = "pic11"
        Me.pic11.Size = New System.Drawing.Size(185, 210)
        Me.pic11.TabIndex = 22
        Me.pic11.TabStop = False
        Me.pic11.Visible = False
        '
        'pic12
        '
        Me.pic12.BackColor = System.Drawing.Color.Transparent
        Me.pic12.Image = CType(resources.GetObject("pic12.Image"), System.Drawing.Image)
        Me.pic12.Location = New System.Drawing.Point(65, 214)
        Me.pic12.Name = "pic12"
        Me.pic12.Size = New System.Drawing.Size(185, 210)
        Me.pic12.TabIndex = 23
        Me.pic12.TabStop = False
        Me.pic12.Visible = False
        '
        'pic13
        '
        Me.pic13.BackColor = System.Drawing.Color.Transparent
        Me.pic13.Image = CType(resources.GetObject("pic13.Image"), System.Drawing.Image)
        Me.pic13.Location = New System.Drawing.Point(65, 214)
        Me.pic13.Name = "pic13"
        Me.pic13.Size = New System.Drawing.Size(185, 210)
        Me.pic13.TabIndex = 24
        Me.pic13.TabStop = False
        Me.pic13.Visible = False
        '
        'pic15
        '
        Me.pic15.BackColor = System.Drawing.Color.Transparent
        Me.pic15.Image = CType(resources.GetObject("pic15.Image"), System.Drawing.Image)
        Me.pic15.Location = New System.Drawing.Point(65, 214)
        Me.pic15.Name = "pic15"
        Me.pic15.Size = New System.Drawing.Size(185, 210)
        Me.pic15.TabIndex = 25
        Me.pic15.TabStop = False
        Me.pic15.Visible = False
        '
        'pic16
        '
        Me.pic16.BackColor = System.Drawing.Color.Transparent
        Me.pic16.Image = CType(resources.GetObject("pic16.Image"), System.Drawing.Image)
        Me.pic16.Location = New System.Drawing.Point(65, 214)
        Me.pic16.Name = "pic16"
        Me.pic16.Size = New System.Drawing.Size(185, 210)
        Me.pic16.TabIndex = 26
        Me.pic16.TabStop = False
        Me.pic16.Visible = False
        '
        'pic17
        '
        Me.pic17.BackColor = System.Drawing.Color.Transparent
        Me.pic17.Image = CType(resources.GetObject("pic17.Image"), System.Drawing.Image)
        Me.pic17.Location = New System.Drawing.Point(65, 214)
        Me.pic17.Name = "pic17"
        Me.pic17.Size = New System.Drawing.Size(185, 210)
        Me.pic17.TabIndex = 27
        Me.pic17.TabStop = False
        Me.pic17.Visible = False
        '
        'pic18
        '
        Me.pic18.BackColor = System.Drawing.Color.Transparent
        Me.pic18.Image = CType(resources.GetObject("pic18.Image"), System.Drawing.Image)
        Me.pic18.Location = New System.Drawing.Point(65, 214)
        Me.pic18.Name = "pic18"
        Me.pic18.Size = New System.Drawing.Size(185, 210)
        Me.pic18.TabIndex = 28
        Me.pic18.TabStop = False
        Me.pic18.Visible = False
        '
        'pic19
        '
        Me.pic19.BackColor = System.Drawing.Color.Transparent
        Me.pic19.Image = CType(resources.GetObject("pic19.Image"), System.Drawing.Image)
        Me.pic19.Location = New System.Drawing.Point(65, 214)
        Me.pic19.Name = "pic19"
        Me.pic19.Size = New System.Drawing.Size(185, 210)
        Me.pic19.TabIndex = 29
        Me.pic19.TabStop = False
        Me.pic19.Visible = False
        '
        'pic20
        '
        Me.pic20.BackColor = System.Drawing.Color.Transparent
        Me.pic20.Image = CType(resources.GetObject("pic20.Image"), System.Drawing.Image)
        Me.pic20.Location = New System.Drawing.Point(65, 214)
        Me.pic20.Name = "pic20"
        Me.pic20.Size = New System.Drawing.Size(185, 210)
        Me.pic20.TabIndex = 30
        Me.pic20.TabStop = False
        Me.pic20.Visible = False
        '
        'pic21
        '
        Me.pic21.BackColor = System.Drawing.Color.Transparent
        Me.pic21.Image = CType(resources.GetObject("pic21.Image"), System.Drawing.Image)
        Me.pic21.Location = New System.Drawing.Point(65, 214)
        Me.pic21.Name = "pic21"
        Me.pic21.Size = New System.Drawing.Size(185, 210)
        Me.pic21.TabIndex = 31
        Me.pic21.TabStop = False
        Me.pic21.Visible = False
        '
        'pic22
        '
        Me.pic22.BackColor = System.Drawing.Color.Transparent
        Me.pic22.Image = CType(resources.GetObject("pic22.Image"), System.Drawing.Image)
        Me.pic22.Location = New System.Drawing.Point(65, 214)
        Me.pic22.Name = "pic22"
        Me.pic22.Size = New System.Drawing.Size(185, 210)
        Me.pic22.TabIndex = 32
        Me.pic22.TabStop = False
        Me.pic22.Visible = False
        '
        'pic14
        '
        Me.pic14.BackColor = System.Drawing.Color.Transparent
        Me.pic14.Image = CType(resources.GetObject("pic14.Image"), System.Drawing.Image)
        Me.pic14.Location = New System.Drawing.Point(65, 214)
        Me.pic14.Name = "pic14"
        Me.pic14.Size = New System.Drawing.Size(185, 210)
        Me.pic14.TabIndex = 33
        Me.pic14.TabStop = False
        Me.pic14.Visible = False
        '
        'pic23
        '
        Me.pic23.BackColor = System.Drawing.Color.Transparent
        Me.pic23.Image = CType(resources.GetObject("pic23.Image"), System.Drawing.Image)
        Me.pic23.Location = New System.Drawing.Point(65, 214)
        Me.pic23.Name = "pic23"
        Me.pic23.Size = New System.Drawing.Size(185, 210)
        Me.pic23.TabIndex = 34
        Me.pic23.TabStop = False
        Me.pic23.Visible = False
        '
        'pic24
        '
        Me.pic24.BackColor = System.Drawing.Color.Transparent
        Me.pic24.Image = CType(resources.GetObject("pic24.Image"), System.Drawing.Image)
        Me.pic24.Location = New System.Drawing.Point(65, 214)
        Me.pic24.Name = "pic24"
        Me.pic24.Size = New System.Drawing.Size(185, 210)
        Me.pic24.TabIndex = 35
        Me.pic24.TabStop = False
        Me.pic24.Visible = False
        '
        'pic25
        '
        Me.pic25.BackColor = System.Drawing.Color.Transparent
        Me.pic25.Image = CType(resources.GetObject("pic25.Image"), System.Drawing.Image)
        Me.pic25.Location = New System.Drawing.Point(65, 214)
        Me.pic25.Name = "pic25"
        Me.pic25.Size = New System.Drawing.Size(185, 210)
        Me.pic25.TabIndex = 36
        Me.pic25.TabStop = False
        Me.pic25.Visible = False
        '
        'pic26
        '
        Me.pic26.BackColor = System.Drawing.Color.Transparent
        Me.pic26.Image = CType(resources.GetObject("pic26.Image"), System.Drawing.Image)
        Me.pic26.Location = New System.Drawing.Point(65, 214)
        Me.pic26.Name = "pic26"
        Me.pic26.Size = New System.Drawing.Size(185, 210)
        Me.pic26.TabIndex = 37
        Me.pic26.TabStop = False
        Me.pic26.Visible = False
        '
        'pic27
        '
        Me.pic27.BackColor = System.Drawing.Color.Transparent
        Me.pic27.Image = CType(resources.GetObject("pic27.Image"), System.Drawing.Image)
        Me.pic27.Location = New System.Drawing.Point(65, 214)
        Me.pic27.Name = "pic27"
        Me.pic27.Size = New System.Drawing.Size(185, 210)
        Me.pic27.TabIndex = 38
        Me.pic27.TabStop = False
        Me.pic27.Visible = False
        '
        'pic28
        '
        Me.pic28.BackColor = System.Drawing.Color.Transparent
        Me.pic28.Image = CType(resources.GetObject("pic28.Image"), System.Drawing.Image)
        Me.pic28.Location = New System.Drawing.Point(65, 214)
        Me.pic28.Name = "pic28"
        Me.pic28.Size = New System.Drawing.Size(185, 210)
        Me.pic28.TabIndex = 39
        Me.pic28.TabStop = False
        Me.pic28.Visible = False
        '
        'pic29
        '
        Me.pic29.BackColor = System.Drawing.Color.Transparent
        Me.pic29.Image = CType(resources.GetObject("pic29.Image"), System.Drawing.Image)
        Me.pic29.Location = New System.Drawing.Point(65, 214)
        Me.pic29.Name = "pic29"
        Me.pic29.Size = New System.Drawing.Size(185, 210)
        Me.pic29.TabIndex = 40
        Me.pic29.TabStop = False
        Me.pic29.Visible = False
        '
        'pic30
        '
        Me.pic30.BackColor = System.Drawing.Color.Transparent
        Me.pic30.Image = CType(resources.GetObject("pic30.Image"), System.Drawing.Image)
        Me.pic30.Location = New System.Drawing.Point(65, 214)
        Me.pic30.Name = "pic30"
        Me.pic30.Size = New System.Drawing.Size(185, 210)
        Me.pic30.TabIndex = 41
        Me.pic30.TabStop = False
        Me.pic30.Visible = False
        '
        'pic31
        '
        Me.pic31.BackColor = System.Drawing.Color.Transparent
        Me.pic31.Image = CType(resources.GetObject("pic31.Image"), System.Drawing.Image)
        Me.pic31.Location = New System.Drawing.Point(65, 214)
        Me.pic31.Name = "pic31"
        Me.pic31.Size = New System.Drawing.Size(185, 210)
        Me.pic31.TabIndex = 42
        Me.pic31.TabStop = False
        Me.pic31.Visible = False
        '
        'pic32
        '
        Me.pic32.BackColor = System.Drawing.Color.Transparent
        Me.pic32.Image = CType(resources.GetObject("pic32.Image"), System.Drawing.Image)
        Me.pic32.Location = New System.Drawing.Point(65, 214)
        Me.pic32.Name = "pic32"
        Me.pic32.Size = New System.Drawing.Size(185, 210)
        Me.pic32.TabIndex = 43
        Me.pic32.TabStop = False
        Me.pic32.Visible = False
        '
        'pic33
        '
        Me.pic33.BackColor = System.Drawing.Color.Transparent
        Me.pic33.Image = CType(resources.GetObject("pic33.Image"), System.Drawing.Image)
        Me.pic33.Location = New System.Drawing.Point(65, 214)
        Me.pic33.Name = "pic33"
        Me.pic33.Size = New System.Drawing.Size(185, 210)
        Me.pic33.TabIndex = 44
        Me.pic33.TabStop = False
        Me.pic33.Visible = False
        '
        'pic34
        '
        Me.pic34.BackColor = System.Drawing.Color.Transparent
        Me.pic34.Image = CType(resources.GetObject("pic34.Image"), System.Drawing.Image)
        Me.pic34.Location = New System.Drawing.Point(65, 214)
        Me.pic34.Name = "pic34"
        Me.pic34.Size = New System.Drawing.Size(185, 210)
        Me.pic34.TabIndex = 45
        Me.pic34.TabStop = False
        Me.pic34.Visible = False
        '
        'pic35
        '
        Me.pic35.BackColor = System.Drawing.Color.Transparent
        Me.pic35.Image = CType(resources.GetObject("pic35.Image"), System.Drawing.Image)
        Me.pic35.Location = New System.Drawing.Point(65, 214)
        Me.pic35.Name = "pic35"
        Me.pic35.Size = New System.Drawing.Size(185, 210)
        Me.pic35.TabIndex = 46
        Me.pic35.TabStop = False
        Me.pic35.Visible = False
        '
        'pic36
        '
        Me.pic36.BackColor = System.Drawing.Color.Transparent
        Me.pic36.Image = CType(resources.GetObject("pic36.Image"), System.Drawing.Image)
        Me.pic36.Location = New System.Drawing.Point(65, 214)
        Me.pic36.Name = "pic36"
        Me.pic36.Size = New System.Drawing.Size(185, 210)
        Me.pic36.TabIndex = 47
        Me.pic36.TabStop = False
        Me.pic36.Visible = False
        '
        'pic37
        '
        Me.pic37.BackColor = System.Drawing.Color.Transparent
        Me.pic37.Image = CType(resources.GetObject("pic37.Image"), System.Drawing.Image)
        Me.pic37.Location = New System.Drawing.Point(65, 214)
        Me.pic37.Name = "pic37"
        Me.pic37.Size = New System.Drawing.Size(185, 210)
        Me.pic37.TabIndex = 48
        Me.pic37.TabStop = False
        Me.pic37.Visible = False
        '
        'pic38
        '
        Me.pic38.BackColor = System.Drawing.Color.Transparent
        Me.pic38.Image = CType(resources.GetObject("pic38.Image"), System.Drawing.Image)
        Me.pic38.Location = New System.Drawing.Point(65, 214)
        Me.pic38.Name = "pic38"
        Me.pic38.Size = New System.Drawing.Size(185, 210)
        Me.pic38.TabIndex = 49
        Me.pic38.TabStop = False
        Me.pic38.Visible = False
        '
        'pic39
        '
        Me.pic39.BackColor = System.Drawing.Color.Transparent
        Me.pic39.Image = CType(resources.GetObject("pic39.Image"), System.Drawing.Image)
        Me.pic39.Location = New System.Drawing.Point(65, 214)
        Me.pic39.Name = "pic39"
        Me.pic39.Size = New System.Drawing.Size(185, 210)
        Me.pic39.TabIndex = 50
        Me.pic39.TabStop = False
        Me.pic39.Visible = False
        '
        'pic40
        '
        Me.pic40.BackColor = System.Drawing.Color.Transparent
        Me.pic40.Image = CType(resources.GetObject("pic40.Image"), System.Drawing.Image)
        Me.pic40.Location = New System.Drawing.Point(65, 214)
        Me.pic40.Name = "pic40"
        Me.pic40.Size = New System.Drawing.Size(185, 210)
        Me.pic40.TabIndex = 51
        Me.pic40.TabStop = False
        Me.pic40.Visible = False
        '
        'pic41
        '
        Me.pic41.BackColor = System.Drawing.Color.Transparent
        Me.pic41.Image = CType(resources.GetObject("pic41.Image"), System.Drawing.Image)
        Me.pic41.Location = New System.Drawing.Point(65, 214)
        Me.pic41.Name = "pic41"
        Me.pic41.Size = New System.Drawing.Size(185, 210)
        Me.pic41.TabIndex = 52
        Me.pic41.TabStop = False
        Me.pic41.Visible = False
        '
        'pic42
        '
        Me.pic42.BackColor = System.Drawing.Color.Transparent
        Me.pic42.Image = CType(resources.GetObject("pic42.Image"), System.Drawing.Image)
        Me.pic42.Location = New System.Drawing.Point(65, 214)
        Me.pic42.Name = "pic42"
        Me.pic42.Size = New System.Drawing.Size(185, 210)
        Me.pic42.TabIndex = 53
        Me.pic42.TabStop = False
        Me.pic42.Visible = False
        '
        'pic43
        '
        Me.pic43.BackColor = System.Drawing.Color.Transparent
        Me.pic43.Image = CType(resources.GetObject("pic43.Image"), System.Drawing.Image)
        Me.pic43.Location = New System.Drawing.Point(65, 214)
        Me.pic43.Name = "pic43"
        Me.pic43.Size = New System.Drawing.Size(185, 210)
        Me.pic43.TabIndex = 54
        Me.pic43.TabStop = False
        Me.pic43.Visible = False
        '
        'pic44
        '
        Me.pic44.BackColor = System.Drawing.Color.Transparent
        Me.pic44.Image = CType(resources.GetObject("pic44.Image"), System.Drawing.Image)
        Me.pic44.Location = New System.Drawing.Point(65, 214)
        Me.pic44.Name = "pic44"
        Me.pic44.Size = New System.Drawing.Size(185, 210)
        Me.pic44.TabIndex = 55
        Me.pic44.TabStop = False
        Me.pic44.Visible = False
        '
        'pic45
        '
        Me.pic45.BackColor = System.Drawing.Color.Transparent
        Me.pic45.Image = CType(resources.GetObject("pic45.Image"), System.Drawing.Image)
        Me.pic45.Location = New System.Drawing.Point(65, 214)
        Me.pic45.Name = "pic45"
        Me.pic45.Size = New System.Drawing.Size(185, 210)
        Me.pic45.TabIndex = 56
        Me.pic45.TabStop = False
        Me.pic45.Visible = False
        '
        'pic46
        '
        Me.pic46.BackColor = System.Drawing.Color.Transparent
        Me.pic46.Image = CType(resources.GetObject("pic46.Image"), System.Drawing.Image)
        Me.pic46.Location = New System.Drawing.Point(65, 214)
        Me.pic46.Name = "pic46"
        Me.pic46.Size = New System.Drawing.Size(185, 210)
        Me.pic46.TabIndex = 57
        Me.pic46.TabStop = False
        Me.pic46.Visible = False
        '
        'pic47
        '
        Me.pic47.BackColor = System.Drawing.Color.Transparent
        Me.pic47.Image = CType(resources.GetObject("pic47.Image"), System.Drawing.Image)
        Me.pic47.Location = New System.Drawing.Point(65, 214)
        Me.pic47.Name = "pic47"
        Me.pic47.Size = New System.Drawing.Size(185, 210)
        Me.pic47.TabIndex = 58
        Me.pic47.TabStop = False
        Me.pic47.Visible = False
        '
        'pic48
        '
        Me.pic48.BackColor = System.Drawing.Color.Transparent
        Me.pic48.Image = CType(resources.GetObject("pic48.Image"), System.Drawing.Image)
        Me.pic48.Location = New System.Drawing.Point(65, 214)
        Me.pic48.Name = "pic48"
        Me.pic48.Size = New System.Drawing.Size(185, 210)
        Me.pic48.TabIndex = 59
        Me.pic48.TabStop = False
        Me.pic48.Visible = False
        '
        'pic49
        '
        Me.pic49.BackColor = System.Drawing.Color.Transparent
        Me.pic49.Image = CType(resources.GetObject("pic49.Image"), System.Drawing.Image)
        Me.pic49.Location = New System.Drawing.Point(65, 214)
        Me.pic49.Name = "pic49"
        Me.pic49.Size = New System.Drawing.Size(185, 210)
        Me.pic49.TabIndex = 60
        Me.pic49.TabStop = False
        Me.pic49.Visible = False
        '
        'pic50
        '
        Me.pic50.BackColor = System.Drawing.Color.Transparent
        Me.pic50.Image = CType(resources.GetObject("pic50.Image"), System.Drawing.Image)
        Me.pic50.Location = New System.Drawing.Point(65, 214)
        Me.pic50.Name = "pic50"
        Me.pic50.Size = New System.Drawing.Size(185, 210)
        Me.pic50.TabIndex = 61
        Me.pic50.TabStop = False
        Me.pic50.Visible = False
        '
        'pertanyaan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(798, 539)
        Me.Controls.Add(Me.pic50)
        Me.Controls.Add(Me.pic49)
        Me.Controls.Add(Me.pic48)
        Me.Controls.Add(Me.pic47)
        Me.Controls.Add(Me.pic46)
        Me.Controls.Add(Me.pic45)
        Me.Controls.Add(Me.pic44)
        Me.Controls.Add(Me.pic43)
        Me.Controls.Add(Me.pic42)
        Me.Controls.Add(Me.pic41)
        Me.Controls.Add(Me.pic40)
        Me.Controls.Add(Me.pic39)
        Me.Controls.Add(Me.pic38)
        Me.Controls.Add(Me.pic37)
        Me.Controls.Add(Me.pic36)
        Me.Controls.Add(Me.pic35)
        Me.Controls.Add(Me.pic34)
        Me.Controls.Add(Me.pic33)
        Me.Controls.Add(Me.pic32)
        Me.Controls.Add(Me.pic31)
        Me.Controls.Add(Me.pic30)
        Me.Controls.Add(Me.pic29)
        Me.Controls.Add(Me.pic28)
        Me.Controls.Add(Me.pic27)
        Me.Controls.Add(Me.pic26)
        Me.Controls.Add(Me.pic25)
        Me.Controls.Add(Me.pic24)
        Me.Controls.Add(Me.pic23)
        Me.Controls.Add(Me.pic14)
        Me.Controls.Add(Me.pic22)
        Me.Controls.Add(Me.pic21)
        Me.Controls.Add(Me.pic20)
        Me.Controls.Add(Me.pic19)
        Me.Controls.Add(Me.pic18)
        Me.Controls.Add(Me.pic17)
        Me.Controls.Add(Me.pic16)
        Me.Controls.Add(Me.pic15)
        Me.Controls.Add(Me.pic13)
        Me.Controls.Add(Me.pic12)
        Me.Controls.Add(Me.pic11)
        Me.Controls.Add(Me.pic10)
        Me.Controls.Add(Me.pic7)
        Me.Controls.Add(Me.pic9)
        Me.Controls.Add(Me.pic8)
        Me.Controls.Add(Me.pic6)
        Me.Controls.Add(Me.pic5)
        Me.Controls.Add(Me.pic4)
        Me.Controls.Add(Me.pic3)
        Me.Controls.Add(Me.pic2)
        Me.Controls.Add(Me.pic1)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "pertanyaan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DiagnoBoard v1.1 Revisi"
        CType(Me.Ds_solusi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic50, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Ds_solusi1 As PELDAREL.ds_solusi
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents pic2 As System.Windows.Forms.PictureBox
    Friend WithEvents pic3 As System.Windows.Forms.PictureBox
    Friend WithEvents pic4 As System.Windows.Forms.PictureBox
    Friend WithEvents pic5 As System.Windows.Forms.PictureBox
    Friend WithEvents pic6 As System.Windows.Forms.PictureBox
    Friend WithEvents pic8 As System.Windows.Forms.PictureBox
    Friend WithEvents pic9 As System.Windows.Forms.PictureBox
    Friend WithEvents pic7 As System.Windows.Forms.PictureBox
    Friend WithEvents pic10 As System.Windows.Forms.PictureBox
    Friend WithEvents pic11 As System.Windows.Forms.PictureBox
    Friend WithEvents pic12 As System.Windows.Forms.PictureBox
    Friend WithEvents pic13 As System.Windows.Forms.PictureBox
    Friend WithEvents pic15 As System.Windows.Forms.PictureBox
    Friend WithEvents pic16 As System.Windows.Forms.PictureBox
    Friend WithEvents pic17 As System.Windows.Forms.PictureBox
    Friend WithEvents pic18 As System.Windows.Forms.PictureBox
    Friend WithEvents pic19 As System.Windows.Forms.PictureBox
    Friend WithEvents pic20 As System.Windows.Forms.PictureBox
    Friend WithEvents pic21 As System.Windows.Forms.PictureBox
    Friend WithEvents pic22 As System.Windows.Forms.PictureBox
    Friend WithEvents pic14 As System.Windows.Forms.PictureBox
    Friend WithEvents pic23 As System.Windows.Forms.PictureBox
    Friend WithEvents pic24 As System.Windows.Forms.PictureBox
    Friend WithEvents pic25 As System.Windows.Forms.PictureBox
    Friend WithEvents pic26 As System.Windows.Forms.PictureBox
    Friend WithEvents pic27 As System.Windows.Forms.PictureBox
    Friend WithEvents pic28 As System.Windows.Forms.PictureBox
    Friend WithEvents pic29 As System.Windows.Forms.PictureBox
    Friend WithEvents pic30 As System.Windows.Forms.PictureBox
    Friend WithEvents pic31 As System.Windows.Forms.PictureBox
    Friend WithEvents pic32 As System.Windows.Forms.PictureBox
    Friend WithEvents pic33 As System.Windows.Forms.PictureBox
    Friend WithEvents pic34 As System.Windows.Forms.PictureBox
    Friend WithEvents pic35 As System.Windows.Forms.PictureBox
    Friend WithEvents pic36 As System.Windows.Forms.PictureBox
    Friend WithEvents pic37 As System.Windows.Forms.PictureBox
    Friend WithEvents pic38 As System.Windows.Forms.PictureBox
    Friend WithEvents pic39 As System.Windows.Forms.PictureBox
    Friend WithEvents pic40 As System.Windows.Forms.PictureBox
    Friend WithEvents pic41 As System.Windows.Forms.PictureBox
    Friend WithEvents pic42 As System.Windows.Forms.PictureBox
    Friend WithEvents pic43 As System.Windows.Forms.PictureBox
    Friend WithEvents pic44 As System.Windows.Forms.PictureBox
    Friend WithEvents pic45 As System.Windows.Forms.PictureBox
    Friend WithEvents pic46 As System.Windows.Forms.PictureBox
    Friend WithEvents pic47 As System.Windows.Forms.PictureBox
    Friend WithEvents pic48 As System.Windows.Forms.PictureBox
    Friend WithEvents pic49 As System.Windows.Forms.PictureBox
    Friend WithEvents pic50 As System.Windows.Forms.PictureBox
End Class
