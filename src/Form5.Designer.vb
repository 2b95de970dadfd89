Partial Class Form5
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

    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents DataSet41 As WindowsApplication22.DataSet4
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents OleDbDataAdapter2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.DataSet41 = New WindowsApplication22.DataSet4
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button28 = New System.Windows.Forms.Button
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button30 = New System.Windows.Forms.Button
        Me.Button31 = New System.Windows.Forms.Button
        Me.Button32 = New System.Windows.Forms.Button
        Me.Button33 = New System.Windows.Forms.Button
        Me.Button34 = New System.Windows.Forms.Button
        Me.Button35 = New System.Windows.Forms.Button
        Me.Button36 = New System.Windows.Forms.Button
        Me.Button37 = New System.Windows.Forms.Button
        Me.Button38 = New System.Windows.Forms.Button
        Me.Button39 = New System.Windows.Forms.Button
        Me.Button40 = New System.Windows.Forms.Button
        Me.Button41 = New System.Windows.Forms.Button
        Me.Button42 = New System.Windows.Forms.Button
        Me.Button43 = New System.Windows.Forms.Button
        Me.Button44 = New System.Windows.Forms.Button
        Me.Button45 = New System.Windows.Forms.Button
        Me.Button46 = New System.Windows.Forms.Button
        Me.Button47 = New System.Windows.Forms.Button
        Me.Button48 = New System.Windows.Forms.Button
        Me.Button49 = New System.Windows.Forms.Button
        Me.Button50 = New System.Windows.Forms.Button
        Me.Button51 = New System.Windows.Forms.Button
        Me.OleDbDataAdapter2 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGrid1
        '
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.DataSource = Me.DataSet41.Ftg
        Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.PreferredColumnWidth = 200
        Me.DataGrid1.Size = New System.Drawing.Size(775, 320)
        Me.DataGrid1.TabIndex = 0
        '
        'DataSet41
        '
        Me.DataSet41.DataSetName = "DataSet4"
        Me.DataSet41.Locale = New System.Globalization.CultureInfo("sv-SE")
        Me.DataSet41.Namespace = "http://www.tempuri.org/DataSet4.xsd"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(248, 424)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(256, 20)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Text = "Maka"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(336, 456)
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Sök"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(248, 376)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(256, 20)
        Me.TextBox2.TabIndex = 3
        Me.TextBox2.Text = "Make"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.DeleteCommand = Me.OleDbDeleteCommand1
        Me.OleDbDataAdapter1.InsertCommand = Me.OleDbInsertCommand1
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Ftg", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Make", "Make"), New System.Data.Common.DataColumnMapping("Maka", "Maka"), New System.Data.Common.DataColumnMapping("Hemort", "Hemort"), New System.Data.Common.DataColumnMapping("Benämning", "Benämning")})})
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM Ftg WHERE (ID = ?) AND (Benämning = ? OR ? IS NULL AND Benämning IS NULL) AND (Hemort = ? OR ? IS NULL AND Hemort IS NULL) AND (Maka = ? OR ? IS NULL AND Maka IS NULL) AND (Make = ? OR ? IS NULL AND Make IS NULL)"
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Benämning", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Benämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Benämning1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Benämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Hemort", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Hemort", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Hemort1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Hemort", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Maka", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Maka", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Maka1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Maka", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Make", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Make", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Make1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Make", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Password="""";User ID=Admin;Data Source=C:\Program\SB Lorbenor\SLANG\SLANG.mdb;Mode=Share Deny None;Extended Properties="""";Jet OLEDB:System database="""";Jet OLEDB:Registry Path="""";Jet OLEDB:Database Password="""";Jet OLEDB:Engine Type=5;Jet OLEDB:Database Locking Mode=1;Jet OLEDB:Global Partial Bulk Ops=2;Jet OLEDB:Global Bulk Transactions=1;Jet OLEDB:New Database Password="""";Jet OLEDB:Create System Database=False;Jet OLEDB:Encrypt Database=False;Jet OLEDB:Don't Copy Locale on Compact=False;Jet OLEDB:Compact Without Replica Repair=False;Jet OLEDB:SFP=False"
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO Ftg(Make, Maka, Hemort, Benämning, ID) VALUES (?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Make", System.Data.OleDb.OleDbType.VarWChar, 50, "Make"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Maka", System.Data.OleDb.OleDbType.VarWChar, 50, "Maka"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Hemort", System.Data.OleDb.OleDbType.VarWChar, 50, "Hemort"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Benämning", System.Data.OleDb.OleDbType.VarWChar, 50, "Benämning"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Current, Nothing))
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT Make, Maka, Hemort, Benämning, ID FROM Ftg WHERE (Maka LIKE ?) OR (Make LIKE ?)"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        Me.OleDbSelectCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Maka", System.Data.OleDb.OleDbType.VarWChar, 50, "Maka"))
        Me.OleDbSelectCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Make", System.Data.OleDb.OleDbType.VarWChar, 50, "Make"))
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE Ftg SET Make = ?, Maka = ?, Hemort = ?, Benämning = ?, ID = ? WHERE (ID = ?) AND (Benämning = ? OR ? IS NULL AND Benämning IS NULL) AND (Hemort = ? OR ? IS NULL AND Hemort IS NULL) AND (Maka = ? OR ? IS NULL AND Maka IS NULL) AND (Make = ? OR ? IS NULL AND Make IS NULL)"
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Make", System.Data.OleDb.OleDbType.VarWChar, 50, "Make"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Maka", System.Data.OleDb.OleDbType.VarWChar, 50, "Maka"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Hemort", System.Data.OleDb.OleDbType.VarWChar, 50, "Hemort"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Benämning", System.Data.OleDb.OleDbType.VarWChar, 50, "Benämning"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Benämning", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Benämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Benämning1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Benämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Hemort", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Hemort", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Hemort1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Hemort", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Maka", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Maka", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Maka1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Maka", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Make", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Make", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Make1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Make", System.Data.DataRowVersion.Original, Nothing))
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(512, 456)
        Me.Button2.Name = "Button2"
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Spara"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(168, 456)
        Me.Button3.Name = "Button3"
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Hämta"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(8, 488)
        Me.Button4.Name = "Button4"
        Me.Button4.TabIndex = 6
        Me.Button4.Text = "Äkenskap1"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(88, 488)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(104, 23)
        Me.Button5.TabIndex = 7
        Me.Button5.Text = "Spara äktenskap1"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(216, 488)
        Me.Button6.Name = "Button6"
        Me.Button6.TabIndex = 8
        Me.Button6.Text = "Äktenskap2"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(296, 488)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(104, 23)
        Me.Button7.TabIndex = 9
        Me.Button7.Text = "Spara äktenskap2"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(424, 488)
        Me.Button8.Name = "Button8"
        Me.Button8.TabIndex = 10
        Me.Button8.Text = "Äktenskap3"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(504, 488)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(104, 23)
        Me.Button9.TabIndex = 11
        Me.Button9.Text = "Spara äktenskap3"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(8, 520)
        Me.Button10.Name = "Button10"
        Me.Button10.TabIndex = 12
        Me.Button10.Text = "Äktnskap4"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(88, 520)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(104, 23)
        Me.Button11.TabIndex = 13
        Me.Button11.Text = "Spara äktenskap4"
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(216, 520)
        Me.Button12.Name = "Button12"
        Me.Button12.TabIndex = 14
        Me.Button12.Text = "Äktenskap5"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(296, 520)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(104, 23)
        Me.Button13.TabIndex = 15
        Me.Button13.Text = "Spara äktenskap5"
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(424, 520)
        Me.Button14.Name = "Button14"
        Me.Button14.TabIndex = 16
        Me.Button14.Text = "Äktenskap6"
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(504, 520)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(104, 23)
        Me.Button15.TabIndex = 17
        Me.Button15.Text = "Spara äktenskap6"
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(8, 552)
        Me.Button16.Name = "Button16"
        Me.Button16.TabIndex = 18
        Me.Button16.Text = "Äktenskap7"
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(88, 552)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(104, 23)
        Me.Button17.TabIndex = 19
        Me.Button17.Text = "Spara äktenskap7"
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(216, 552)
        Me.Button18.Name = "Button18"
        Me.Button18.TabIndex = 20
        Me.Button18.Text = "Äktenskap8"
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(296, 552)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(104, 23)
        Me.Button19.TabIndex = 21
        Me.Button19.Text = "Spara äktenskap8"
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(424, 552)
        Me.Button20.Name = "Button20"
        Me.Button20.TabIndex = 22
        Me.Button20.Text = "Äktenskap9"
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(504, 552)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(112, 23)
        Me.Button21.TabIndex = 23
        Me.Button21.Text = "Spara äktenspkap9"
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(8, 584)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(80, 23)
        Me.Button22.TabIndex = 24
        Me.Button22.Text = "Äktenskap10"
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(96, 584)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(112, 23)
        Me.Button23.TabIndex = 25
        Me.Button23.Text = "Spara äktenskap10"
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(224, 584)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(80, 23)
        Me.Button24.TabIndex = 26
        Me.Button24.Text = "Äktenskap11"
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(312, 584)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(112, 23)
        Me.Button25.TabIndex = 27
        Me.Button25.Text = "Spara äktenskap11"
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(440, 584)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(80, 23)
        Me.Button26.TabIndex = 28
        Me.Button26.Text = "Äktenskap12"
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(528, 584)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(112, 23)
        Me.Button27.TabIndex = 29
        Me.Button27.Text = "Spara äktenskap12"
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(8, 616)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(80, 23)
        Me.Button28.TabIndex = 30
        Me.Button28.Text = "Äktenskap13"
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(96, 616)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(112, 23)
        Me.Button29.TabIndex = 31
        Me.Button29.Text = "Spara äktenskap13"
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(224, 616)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(80, 23)
        Me.Button30.TabIndex = 32
        Me.Button30.Text = "Äktenskap14"
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(312, 616)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(112, 23)
        Me.Button31.TabIndex = 33
        Me.Button31.Text = "Spara äktenskap14"
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(440, 616)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(80, 23)
        Me.Button32.TabIndex = 34
        Me.Button32.Text = "Äktenskap15"
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(528, 616)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(112, 23)
        Me.Button33.TabIndex = 35
        Me.Button33.Text = "Spara äktenskap15"
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(8, 648)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(80, 23)
        Me.Button34.TabIndex = 36
        Me.Button34.Text = "Äktenskap16"
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(96, 648)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(112, 23)
        Me.Button35.TabIndex = 37
        Me.Button35.Text = "Spara äktenskap16"
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(224, 648)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(80, 23)
        Me.Button36.TabIndex = 38
        Me.Button36.Text = "Äktenskap17"
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(312, 648)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(112, 23)
        Me.Button37.TabIndex = 39
        Me.Button37.Text = "Spara äktenskap17"
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(440, 648)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(88, 23)
        Me.Button38.TabIndex = 40
        Me.Button38.Text = "Äktenskap18"
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(536, 648)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(120, 23)
        Me.Button39.TabIndex = 41
        Me.Button39.Text = "Spara äktenskap 18"
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(8, 680)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(88, 23)
        Me.Button40.TabIndex = 42
        Me.Button40.Text = "Äktenskap19"
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(104, 680)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(112, 23)
        Me.Button41.TabIndex = 43
        Me.Button41.Text = "Spara äktenskap19"
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(224, 680)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(80, 23)
        Me.Button42.TabIndex = 44
        Me.Button42.Text = "Äktenskap20"
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(312, 680)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(112, 23)
        Me.Button43.TabIndex = 45
        Me.Button43.Text = "Spara äktenskap20"
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(440, 680)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(88, 23)
        Me.Button44.TabIndex = 46
        Me.Button44.Text = "Äktenskap21"
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(536, 680)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(112, 23)
        Me.Button45.TabIndex = 47
        Me.Button45.Text = "Spara äktenskap21"
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(8, 712)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(80, 23)
        Me.Button46.TabIndex = 48
        Me.Button46.Text = "Äktenskap22"
        '
        'Button47
        '
        Me.Button47.Location = New System.Drawing.Point(104, 712)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(112, 23)
        Me.Button47.TabIndex = 49
        Me.Button47.Text = "Spara äktenskap22"
        '
        'Button48
        '
        Me.Button48.Location = New System.Drawing.Point(224, 712)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(80, 23)
        Me.Button48.TabIndex = 50
        Me.Button48.Text = "Äktenskap23"
        '
        'Button49
        '
        Me.Button49.Location = New System.Drawing.Point(312, 712)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(112, 23)
        Me.Button49.TabIndex = 51
        Me.Button49.Text = "Spara äktenskap23"
        '
        'Button50
        '
        Me.Button50.Location = New System.Drawing.Point(440, 712)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(88, 23)
        Me.Button50.TabIndex = 52
        Me.Button50.Text = "Äktenskap24"
        '
        'Button51
        '
        Me.Button51.Location = New System.Drawing.Point(536, 712)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(112, 23)
        Me.Button51.TabIndex = 53
        Me.Button51.Text = "Spara äktenskap24"
        '
        'OleDbDataAdapter2
        '
        Me.OleDbDataAdapter2.DeleteCommand = Me.OleDbDeleteCommand2
        Me.OleDbDataAdapter2.InsertCommand = Me.OleDbInsertCommand2
        Me.OleDbDataAdapter2.SelectCommand = Me.OleDbSelectCommand2
        Me.OleDbDataAdapter2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Ftg", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Maka", "Maka"), New System.Data.Common.DataColumnMapping("Make", "Make"), New System.Data.Common.DataColumnMapping("Hemort", "Hemort"), New System.Data.Common.DataColumnMapping("Benämning", "Benämning"), New System.Data.Common.DataColumnMapping("ID", "ID")})})
        Me.OleDbDataAdapter2.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = "DELETE FROM Ftg WHERE (ID = ?) AND (Benämning = ? OR ? IS NULL AND Benämning IS NULL) AND (Hemort = ? OR ? IS NULL AND Hemort IS NULL) AND (Maka = ? OR ? IS NULL AND Maka IS NULL) AND (Make = ? OR ? IS NULL AND Make IS NULL)"
        Me.OleDbDeleteCommand2.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Benämning", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Benämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Benämning1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Benämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Hemort", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Hemort", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Hemort1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Hemort", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Maka", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Maka", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Maka1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Maka", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Make", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Make", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Make1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Make", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand2
        '
        Me.OleDbInsertCommand2.CommandText = "INSERT INTO Ftg(Maka, Make, Hemort, Benämning) VALUES (?, ?, ?, ?)"
        Me.OleDbInsertCommand2.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Maka", System.Data.OleDb.OleDbType.VarWChar, 50, "Maka"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Make", System.Data.OleDb.OleDbType.VarWChar, 50, "Make"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Hemort", System.Data.OleDb.OleDbType.VarWChar, 50, "Hemort"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Benämning", System.Data.OleDb.OleDbType.VarWChar, 50, "Benämning"))
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT Maka, Make, Hemort, Benämning, ID FROM Ftg"
        Me.OleDbSelectCommand2.Connection = Me.OleDbConnection1
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.CommandText = "UPDATE Ftg SET Maka = ?, Make = ?, Hemort = ?, Benämning = ? WHERE (ID = ?) AND (Benämning = ? OR ? IS NULL AND Benämning IS NULL) AND (Hemort = ? OR ? IS NULL AND Hemort IS NULL) AND (Maka = ? OR ? IS NULL AND Maka IS NULL) AND (Make = ? OR ? IS NULL AND Make IS NULL)"
        Me.OleDbUpdateCommand2.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Maka", System.Data.OleDb.OleDbType.VarWChar, 50, "Maka"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Make", System.Data.OleDb.OleDbType.VarWChar, 50, "Make"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Hemort", System.Data.OleDb.OleDbType.VarWChar, 50, "Hemort"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Benämning", System.Data.OleDb.OleDbType.VarWChar, 50, "Benämning"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Benämning", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Benämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Benämning1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Benämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Hemort", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Hemort", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Hemort1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Hemort", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Maka", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Maka", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Maka1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Maka", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Make", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Make", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Make1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Make", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbCommand1
        '
        Me.OleDbCommand1.CommandText = "DELETE FROM Slang_in"
        Me.OleDbCommand1.Connection = Me.OleDbConnection1
        '
        'Form5
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(776, 746)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button51, Me.Button50, Me.Button49, Me.Button48, Me.Button47, Me.Button46, Me.Button45, Me.Button44, Me.Button43, Me.Button42, Me.Button41, Me.Button40, Me.Button39, Me.Button38, Me.Button37, Me.Button36, Me.Button35, Me.Button34, Me.Button33, Me.Button32, Me.Button31, Me.Button30, Me.Button29, Me.Button28, Me.Button27, Me.Button26, Me.Button25, Me.Button24, Me.Button23, Me.Button22, Me.Button21, Me.Button20, Me.Button19, Me.Button18, Me.Button17, Me.Button16, Me.Button15, Me.Button14, Me.Button13, Me.Button12, Me.Button11, Me.Button10, Me.Button9, Me.Button8, Me.Button7, Me.Button6, Me.Button5, Me.Button4, Me.Button3, Me.Button2, Me.TextBox2, Me.Button1, Me.TextBox1, Me.DataGrid1})
        Me.Name = "Form5"
        Me.Text = "Välj startpunkt för forskningen"
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
