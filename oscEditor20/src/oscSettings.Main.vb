''' <summary>
''' The DataSet-level part of the typed DataSet oscSettings: one table Main, whose single row holds
''' a settings profile (.osc) as MainForm.SaveXMLSettings writes and LoadXMLSettings reads it.
''' </summary>
Partial Public Class oscSettings
    Inherits DataSet

    ''' <summary>
    ''' Holds the one table this DataSet creates. The constructor fills it once and Main returns
    ''' this same instance, so rows added through Main land in the table that Tables also lists.
    ''' </summary>
    Private tableMain As MainDataTable

    ''' <summary>
    ''' Builds a complete, empty DataSet with the Main table and no rows, so callers can read XML
    ''' into it or add a row without any setup of their own.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' DataSet XML uses DataSetName as the root element. Renaming it changes the root of every
        ' profile written from here on.
        Me.DataSetName = "oscSettings"
        ' Written as the XML namespace of the DataSet. Files written under one namespace and read
        ' with another may not map their elements onto the Main table.
        Me.Namespace = "http://tempuri.org/oscSettings.xsd"
        ' The table is built before it is added, so its constructor, and with it InitClass, has
        ' already run when the DataSet takes ownership.
        Me.tableMain = New MainDataTable
        ' Tables.Add throws if the table already belongs to another DataSet or if a table with the
        ' same name is present. A new table added to a fresh DataSet meets neither case.
        Me.Tables.Add(Me.tableMain)
    End Sub

    ''' <summary>
    ''' Read-only, so callers can fill or clear the table but cannot swap it for another. After the
    ''' constructor it never returns Nothing.
    ''' </summary>
    Public ReadOnly Property Main() As MainDataTable
        Get
            ' Returns the stored reference rather than looking the table up by name in Tables, so
            ' the result stays the same even if that collection were changed later.
            Return Me.tableMain
        End Get
    End Property

    Partial Public Class MainDataTable
        ''' <summary>
        ''' The four row events share one delegate type, MainRowChangeEventHandler, so a single
        ''' handler method can subscribe to any or all of them.
        ''' </summary>
        Public Event MainRowChanged As MainRowChangeEventHandler
        ''' <summary>
        ''' Same delegate as MainRowChanged. A handler can only tell the two events apart by which
        ''' one it was attached to.
        ''' </summary>
        Public Event MainRowChanging As MainRowChangeEventHandler
        ''' <summary>
        ''' Deletion counterpart of MainRowChanged, with the same handler signature.
        ''' </summary>
        Public Event MainRowDeleted As MainRowChangeEventHandler
        ''' <summary>
        ''' Deletion counterpart of MainRowChanging, with the same handler signature.
        ''' </summary>
        Public Event MainRowDeleting As MainRowChangeEventHandler

        ''' <summary>
        ''' Every instance is named Main and gets its columns set up here, so all MainDataTable
        ''' objects share one layout.
        ''' </summary>
        Public Sub New()
            ' The name passed here becomes TableName. DataSet XML uses it as the element name of
            ' each row, and the Tables collection uses it as the lookup key.
            MyBase.New("Main")
            ' InitClass runs after the base constructor has named the table and before the
            ' constructor returns, so it runs once per table, before any caller can reach the
            ' column properties below.
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Appends a row the caller has already built. Nothing here limits the table to one row:
        ''' each call adds another, and code that reads only the first row ignores the rest.
        ''' </summary>
        Public Overloads Sub AddMainRow(ByVal row As MainRow)
            ' DataRowCollection.Add throws if the row belongs to a different table or is already
            ' in this one. A row meant for this table must therefore come from this table and be
            ' added once.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Each column property returns a stored DataColumn and creates nothing. Passing that
        ''' object to a row indexer skips the lookup by column name that a string key needs.
        ''' </summary>
        Public ReadOnly Property TestColumn() As DataColumn
            Get
                ' Returns whatever the field holds. The property has no fallback, so it depends on
                ' the field having been set during construction.
                Return Me.columnTest
            End Get
        End Property
        ''' <summary>
        ''' The FTP settings are split across two places in this class. Base dir, host, user,
        ''' password and catalog dir are here, while passive, port and proxy sit further down. The
        ''' order of properties does not decide the order of columns in the table or in its XML;
        ''' that follows the order in which columns were added to Columns.
        ''' </summary>
        Public ReadOnly Property FTPBasedirColumn() As DataColumn
            Get
                Return Me.columnFTPBasedir
            End Get
        End Property
        ''' <summary>
        ''' Same pattern as the other accessors: a stored reference is returned unchanged on every
        ''' call.
        ''' </summary>
        Public ReadOnly Property FTPHostColumn() As DataColumn
            Get
                Return Me.columnFTPHost
            End Get
        End Property
        Public ReadOnly Property FTPUserColumn() As DataColumn
            Get
                Return Me.columnFTPUser
            End Get
        End Property
        ''' <summary>
        ''' Held like any other column, so its value is read and written with the rest of the row.
        ''' </summary>
        Public ReadOnly Property FTPPasswordColumn() As DataColumn
            Get
                Return Me.columnFTPPassword
            End Get
        End Property
        Public ReadOnly Property FTPCatalogdirColumn() As DataColumn
            Get
                Return Me.columnFTPCatalogdir
            End Get
        End Property
        ''' <summary>
        ''' A single images-folder column sits beside FTPImagesDir1 further down. The two are
        ''' separate columns, and changing one does not touch the other.
        ''' </summary>
        Public ReadOnly Property ImagesFolderColumn() As DataColumn
            Get
                Return Me.columnImagesFolder
            End Get
        End Property
        ''' <summary>
        ''' The MySQL group runs from host through password here, but MySQLPort is declared at the
        ''' very end of the class, apart from its group.
        ''' </summary>
        Public ReadOnly Property MySQLHostColumn() As DataColumn
            Get
                Return Me.columnMySQLHost
            End Get
        End Property
        Public ReadOnly Property MySQLDatabaseColumn() As DataColumn
            Get
                Return Me.columnMySQLDatabase
            End Get
        End Property
        ''' <summary>
        ''' Separate from MySQLHostColumn. Each is its own column, so one can be set while the other
        ''' stays empty.
        ''' </summary>
        Public ReadOnly Property MySQLServerColumn() As DataColumn
            Get
                Return Me.columnMySQLServer
            End Get
        End Property
        Public ReadOnly Property MySQLUserColumn() As DataColumn
            Get
                Return Me.columnMySQLUser
            End Get
        End Property
        Public ReadOnly Property MySQLPasswordColumn() As DataColumn
            Get
                Return Me.columnMySQLPassword
            End Get
        End Property
        ''' <summary>
        ''' One prefix column for the whole profile, as opposed to the numbered columns that follow.
        ''' </summary>
        Public ReadOnly Property TablePrefixColumn() As DataColumn
            Get
                Return Me.columnTablePrefix
            End Get
        End Property
        ''' <summary>
        ''' The two php columns sit next to each other, and each has its own accessor.
        ''' </summary>
        Public ReadOnly Property phpPasswordColumn() As DataColumn
            Get
                Return Me.columnphpPassword
            End Get
        End Property
        Public ReadOnly Property phpURLColumn() As DataColumn
            Get
                Return Me.columnphpURL
            End Get
        End Property
        ''' <summary>
        ''' The three URL columns come next: catalog, css and website.
        ''' </summary>
        Public ReadOnly Property URLCatalogColumn() As DataColumn
            Get
                Return Me.columnURLCatalog
            End Get
        End Property
        Public ReadOnly Property URLcssColumn() As DataColumn
            Get
                Return Me.columnURLcss
            End Get
        End Property
        Public ReadOnly Property URLWebsiteColumn() As DataColumn
            Get
                Return Me.columnURLWebsite
            End Get
        End Property
        ''' <summary>
        ''' The Products additional-field caption accessors run without a gap from 1 to 15. Code
        ''' that builds these names from a number must stay in that range, because no accessor
        ''' exists for 0 or 16.
        ''' </summary>
        Public ReadOnly Property ProductsAddFieldCaption1Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldCaption1
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldCaption2Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldCaption2
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldCaption3Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldCaption3
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldCaption4Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldCaption4
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldCaption5Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldCaption5
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldCaption6Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldCaption6
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldCaption7Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldCaption7
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldCaption8Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldCaption8
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldCaption9Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldCaption9
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldCaption10Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldCaption10
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldCaption11Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldCaption11
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldCaption12Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldCaption12
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldCaption13Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldCaption13
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldCaption14Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldCaption14
            End Get
        End Property
        ''' <summary>
        ''' Last of the fifteen caption accessors. Adding a sixteenth field here would need matching
        ''' Name and Active accessors as well to keep the three runs the same length.
        ''' </summary>
        Public ReadOnly Property ProductsAddFieldCaption15Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldCaption15
            End Get
        End Property
        ''' <summary>
        ''' The fifteen Name accessors use the same numbering, 1 to 15, as the caption accessors
        ''' above.
        ''' </summary>
        Public ReadOnly Property ProductsAddFieldName1Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldName1
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldName2Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldName2
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldName3Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldName3
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldName4Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldName4
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldName5Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldName5
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldName6Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldName6
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldName7Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldName7
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldName8Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldName8
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldName9Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldName9
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldName10Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldName10
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldName11Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldName11
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldName12Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldName12
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldName13Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldName13
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldName14Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldName14
            End Get
        End Property
        ''' <summary>
        ''' Ends the Name run at 15, the same bound as the Caption run.
        ''' </summary>
        Public ReadOnly Property ProductsAddFieldName15Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldName15
            End Get
        End Property
        ''' <summary>
        ''' The Active accessors also run from 1 to 15. Together with Caption and Name, that makes
        ''' three parallel sets of fifteen for this field group.
        ''' </summary>
        Public ReadOnly Property ProductsAddFieldActive1Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldActive1
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldActive2Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldActive2
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldActive3Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldActive3
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldActive4Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldActive4
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldActive5Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldActive5
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldActive6Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldActive6
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldActive7Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldActive7
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldActive8Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldActive8
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldActive9Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldActive9
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldActive10Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldActive10
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldActive11Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldActive11
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldActive12Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldActive12
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldActive13Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldActive13
            End Get
        End Property
        Public ReadOnly Property ProductsAddFieldActive14Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldActive14
            End Get
        End Property
        ''' <summary>
        ''' Last Active accessor of the fifteen-field group, the last of 45 accessors for that
        ''' group.
        ''' </summary>
        Public ReadOnly Property ProductsAddFieldActive15Column() As DataColumn
            Get
                Return Me.columnProductsAddFieldActive15
            End Get
        End Property
        ''' <summary>
        ''' The Attr group follows the same Caption, Name and Active layout but only runs from 1 to
        ''' 5.
        ''' </summary>
        Public ReadOnly Property ProductsAddAttrFieldCaption1Column() As DataColumn
            Get
                Return Me.columnProductsAddAttrFieldCaption1
            End Get
        End Property
        Public ReadOnly Property ProductsAddAttrFieldCaption2Column() As DataColumn
            Get
                Return Me.columnProductsAddAttrFieldCaption2
            End Get
        End Property
        Public ReadOnly Property ProductsAddAttrFieldCaption3Column() As DataColumn
            Get
                Return Me.columnProductsAddAttrFieldCaption3
            End Get
        End Property
        Public ReadOnly Property ProductsAddAttrFieldCaption4Column() As DataColumn
            Get
                Return Me.columnProductsAddAttrFieldCaption4
            End Get
        End Property
        ''' <summary>
        ''' Fifth and last Attr caption. The Attr runs stop at 5, not at 15 like the group above.
        ''' </summary>
        Public ReadOnly Property ProductsAddAttrFieldCaption5Column() As DataColumn
            Get
                Return Me.columnProductsAddAttrFieldCaption5
            End Get
        End Property
        ''' <summary>
        ''' Attr names, numbered 1 to 5 to match the Attr captions.
        ''' </summary>
        Public ReadOnly Property ProductsAddAttrFieldName1Column() As DataColumn
            Get
                Return Me.columnProductsAddAttrFieldName1
            End Get
        End Property
        Public ReadOnly Property ProductsAddAttrFieldName2Column() As DataColumn
            Get
                Return Me.columnProductsAddAttrFieldName2
            End Get
        End Property
        Public ReadOnly Property ProductsAddAttrFieldName3Column() As DataColumn
            Get
                Return Me.columnProductsAddAttrFieldName3
            End Get
        End Property
        Public ReadOnly Property ProductsAddAttrFieldName4Column() As DataColumn
            Get
                Return Me.columnProductsAddAttrFieldName4
            End Get
        End Property
        Public ReadOnly Property ProductsAddAttrFieldName5Column() As DataColumn
            Get
                Return Me.columnProductsAddAttrFieldName5
            End Get
        End Property
        ''' <summary>
        ''' Attr active accessors, 1 to 5. They close the Attr group with 15 accessors in all.
        ''' </summary>
        Public ReadOnly Property ProductsAddAttrFieldActive1Column() As DataColumn
            Get
                Return Me.columnProductsAddAttrFieldActive1
            End Get
        End Property
        Public ReadOnly Property ProductsAddAttrFieldActive2Column() As DataColumn
            Get
                Return Me.columnProductsAddAttrFieldActive2
            End Get
        End Property
        Public ReadOnly Property ProductsAddAttrFieldActive3Column() As DataColumn
            Get
                Return Me.columnProductsAddAttrFieldActive3
            End Get
        End Property
        Public ReadOnly Property ProductsAddAttrFieldActive4Column() As DataColumn
            Get
                Return Me.columnProductsAddAttrFieldActive4
            End Get
        End Property
        ''' <summary>
        ''' Last Attr accessor. An index of 6 or more has no column in the Attr group.
        ''' </summary>
        Public ReadOnly Property ProductsAddAttrFieldActive5Column() As DataColumn
            Get
                Return Me.columnProductsAddAttrFieldActive5
            End Get
        End Property
        ''' <summary>
        ''' The Descr group uses the same three-part layout with a third size: 1 to 10.
        ''' </summary>
        Public ReadOnly Property ProductsAddDescrFieldCaption1Column() As DataColumn
            Get
                Return Me.columnProductsAddDescrFieldCaption1
            End Get
        End Property
        Public ReadOnly Property ProductsAddDescrFieldCaption2Column() As DataColumn
            Get
                Return Me.columnProductsAddDescrFieldCaption2
            End Get
        End Property
        Public ReadOnly Property ProductsAddDescrFieldCaption3Column() As DataColumn
            Get
                Return Me.columnProductsAddDescrFieldCaption3
            End Get
        End Property
        Public ReadOnly Property ProductsAddDescrFieldCaption4Column() As DataColumn
            Get
                Return Me.columnProductsAddDescrFieldCaption4
            End Get
        End Property
        Public ReadOnly Property ProductsAddDescrFieldCaption5Column() As DataColumn
            Get
                Return Me.columnProductsAddDescrFieldCaption5
            End Get
        End Property
        Public ReadOnly Property ProductsAddDescrFieldCaption6Column() As DataColumn
            Get
                Return Me.columnProductsAddDescrFieldCaption6
            End Get
        End Property
        Public ReadOnly Property ProductsAddDescrFieldCaption7Column() As DataColumn
            Get
                Return Me.columnProductsAddDescrFieldCaption7
            End Get
        End Property
        Public ReadOnly Property ProductsAddDescrFieldCaption8Column() As DataColumn
            Get
                Return Me.columnProductsAddDescrFieldCaption8
            End Get
        End Property
        Public ReadOnly Property ProductsAddDescrFieldCaption9Column() As DataColumn
            Get
                Return Me.columnProductsAddDescrFieldCaption9
            End Get
        End Property
        ''' <summary>
        ''' Tenth and last Descr caption, which sets the bound the Descr Name and Active runs also
        ''' use.
        ''' </summary>
        Public ReadOnly Property ProductsAddDescrFieldCaption10Column() As DataColumn
            Get
                Return Me.columnProductsAddDescrFieldCaption10
            End Get
        End Property
        ''' <summary>
        ''' Descr names, numbered 1 to 10, the same range as the Descr captions.
        ''' </summary>
        Public ReadOnly Property ProductsAddDescrFieldName1Column() As DataColumn
            Get
                Return Me.columnProductsAddDescrFieldName1
            End Get
        End Property
        Public ReadOnly Property ProductsAddDescrFieldName2Column() As DataColumn
            Get
                Return Me.columnProductsAddDescrFieldName2
            End Get
        End Property
        Public ReadOnly Property ProductsAddDescrFieldName3Column() As DataColumn
            Get
                Return Me.columnProductsAddDescrFieldName3
            End Get
        End Property
        Public ReadOnly Property ProductsAddDescrFieldName4Column() As DataColumn
            Get
                Return Me.columnProductsAddDescrFieldName4
            End Get
        End Property
        Public ReadOnly Property ProductsAddDescrFieldName5Column() As DataColumn
            Get
                Return Me.columnProductsAddDescrFieldName5
            End Get
        End Property
        Public ReadOnly Property ProductsAddDescrFieldName6Column() As DataColumn
            Get
                Return Me.columnProductsAddDescrFieldName6
            End Get
        End Property
        Public ReadOnly Property ProductsAddDescrFieldName7Column() As DataColumn
            Get
                Return Me.columnProductsAddDescrFieldName7
            End Get
        End Property
        Public ReadOnly Property ProductsAddDescrFieldName8Column() As DataColumn
            Get
                Return Me.columnProductsAddDescrFieldName8
            End Get
        End Property
        Public ReadOnly Property ProductsAddDescrFieldName9Column() As DataColumn
            Get
                Return Me.columnProductsAddDescrFieldName9
            End Get
        End Property
        Public ReadOnly Property ProductsAddDescrFieldName10Column() As DataColumn
            Get
                Return Me.columnProductsAddDescrFieldName10
            End Get
        End Property
        ''' <summary>
        ''' Descr active accessors, 1 to 10. With the two runs above they give the Descr group 30
        ''' accessors.
        ''' </summary>
        Public ReadOnly Property ProductsAddDescrFieldActive1Column() As DataColumn
            Get
                Return Me.columnProductsAddDescrFieldActive1
            End Get
        End Property
        Public ReadOnly Property ProductsAddDescrFieldActive2Column() As DataColumn
            Get
                Return Me.columnProductsAddDescrFieldActive2
            End Get
        End Property
        Public ReadOnly Property ProductsAddDescrFieldActive3Column() As DataColumn
            Get
                Return Me.columnProductsAddDescrFieldActive3
            End Get
        End Property
        Public ReadOnly Property ProductsAddDescrFieldActive4Column() As DataColumn
            Get
                Return Me.columnProductsAddDescrFieldActive4
            End Get
        End Property
        Public ReadOnly Property ProductsAddDescrFieldActive5Column() As DataColumn
            Get
                Return Me.columnProductsAddDescrFieldActive5
            End Get
        End Property
        Public ReadOnly Property ProductsAddDescrFieldActive6Column() As DataColumn
            Get
                Return Me.columnProductsAddDescrFieldActive6
            End Get
        End Property
        Public ReadOnly Property ProductsAddDescrFieldActive7Column() As DataColumn
            Get
                Return Me.columnProductsAddDescrFieldActive7
            End Get
        End Property
        Public ReadOnly Property ProductsAddDescrFieldActive8Column() As DataColumn
            Get
                Return Me.columnProductsAddDescrFieldActive8
            End Get
        End Property
        Public ReadOnly Property ProductsAddDescrFieldActive9Column() As DataColumn
            Get
                Return Me.columnProductsAddDescrFieldActive9
            End Get
        End Property
        ''' <summary>
        ''' Closes the Descr group. The three Products-related groups hold 15, 5 and 10 fields
        ''' respectively.
        ''' </summary>
        Public ReadOnly Property ProductsAddDescrFieldActive10Column() As DataColumn
            Get
                Return Me.columnProductsAddDescrFieldActive10
            End Get
        End Property
        ''' <summary>
        ''' A single column, not part of any numbered group.
        ''' </summary>
        Public ReadOnly Property TaxIncColumn() As DataColumn
            Get
                Return Me.columnTaxInc
            End Get
        End Property
        ''' <summary>
        ''' The second part of the FTP settings begins here, away from the host and user columns
        ''' higher up.
        ''' </summary>
        Public ReadOnly Property FTPPassiveColumn() As DataColumn
            Get
                Return Me.columnFTPPassive
            End Get
        End Property
        ''' <summary>
        ''' Its own column, separate from FTPHostColumn.
        ''' </summary>
        Public ReadOnly Property FTPPortColumn() As DataColumn
            Get
                Return Me.columnFTPPort
            End Get
        End Property
        ''' <summary>
        ''' The last of the FTP columns declared in this second block.
        ''' </summary>
        Public ReadOnly Property FTPProxyColumn() As DataColumn
            Get
                Return Me.columnFTPProxy
            End Get
        End Property
        ''' <summary>
        ''' A column in the same row as every other setting.
        ''' </summary>
        Public ReadOnly Property ProfileNameColumn() As DataColumn
            Get
                Return Me.columnProfileName
            End Get
        End Property
        ''' <summary>
        ''' The only images-dir column with a numeral. No ImagesDir2 or later appears among these
        ''' accessors.
        ''' </summary>
        Public ReadOnly Property FTPImagesDir1Column() As DataColumn
            Get
                Return Me.columnFTPImagesDir1
            End Get
        End Property
        ''' <summary>
        ''' Likewise the only numbered language column. No other index is declared.
        ''' </summary>
        Public ReadOnly Property APPLanguage1Column() As DataColumn
            Get
                Return Me.columnAPPLanguage1
            End Get
        End Property
        ''' <summary>
        ''' One column for the connection type, kept in the same row as the FTP and MySQL columns.
        ''' </summary>
        Public ReadOnly Property ConnectionTypeColumn() As DataColumn
            Get
                Return Me.columnConnectionType
            End Get
        End Property
        ''' <summary>
        ''' Declared apart from MySQLHost, MySQLServer and the other MySQL columns above, but it is
        ''' a column of the same Main table and is read from the same row.
        ''' </summary>
        Public ReadOnly Property MySQLPortColumn() As DataColumn
            Get
                ' Returns the last stored column reference. Like every accessor here, it builds
                ' nothing and looks nothing up by name.
                Return Me.columnMySQLPort
            End Get
        End Property
    End Class
End Class
