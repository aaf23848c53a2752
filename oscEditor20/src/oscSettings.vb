' Defines a DataSet subclass whose nested MainDataTable holds one flat record shape of 117
' columns, all filled from string arguments. The columns cover FTP and MySQL connection values,
' site URLs, and caption, name and active triplets for 15 product fields, 5 attribute fields and
' 10 description fields, plus a few profile and connection options. AddMainRow builds a row by
' passing its arguments by position into the row's ItemArray, so its argument order must match the
' table's column ordinals. Clone and CreateInstance keep copies typed as MainDataTable, and
' InitVars then rebinds the private column fields by name; it must run after the columns exist, or
' the fields stay Nothing.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class oscSettings
    Inherits DataSet
    
    Partial Public Class MainDataTable
        Inherits DataTable
        Implements IEnumerable
        
        ''' <summary>
        ''' Each column field here caches the DataColumn named by the text after the "column"
        ''' prefix, for example Test for columnTest; only InitVars assigns them, so before it runs,
        ''' or when the named column is absent, a field is Nothing.
        ''' </summary>
        Private columnTest As DataColumn
        
        ''' <summary>
        ''' FTPBasedir, FTPHost, FTPUser, FTPPassword and FTPCatalogdir arrive in AddMainRow at
        ''' array positions 1 to 5, so the table's ordinals 1 to 5 must hold these columns in this
        ''' same order for each value to land in its own column.
        ''' </summary>
        Private columnFTPBasedir As DataColumn
        
        Private columnFTPHost As DataColumn
        
        Private columnFTPUser As DataColumn
        
        Private columnFTPPassword As DataColumn
        
        Private columnFTPCatalogdir As DataColumn
        
        ''' <summary>
        ''' ImagesFolder is array element 6 in AddMainRow; it is a separate column from
        ''' FTPImagesDir1 further down, which arrives at element 113.
        ''' </summary>
        Private columnImagesFolder As DataColumn
        
        ''' <summary>
        ''' The MySQL group fills array positions 7 to 11 in the order Host, Database, Server, User,
        ''' Password; MySQLHost and MySQLServer are distinct columns with distinct arguments, and
        ''' MySQLPort is not in this run but last at position 116.
        ''' </summary>
        Private columnMySQLHost As DataColumn
        
        Private columnMySQLDatabase As DataColumn
        
        Private columnMySQLServer As DataColumn
        
        Private columnMySQLUser As DataColumn
        
        Private columnMySQLPassword As DataColumn
        
        ''' <summary>
        ''' TablePrefix is element 12 of AddMainRow's value array, the position just after the MySQL
        ''' run.
        ''' </summary>
        Private columnTablePrefix As DataColumn
        
        ''' <summary>
        ''' phpPassword and phpURL follow at elements 13 and 14; swapping these two arguments in a
        ''' call raises no error, because both are plain strings and ItemArray matches by position
        ''' only.
        ''' </summary>
        Private columnphpPassword As DataColumn
        
        Private columnphpURL As DataColumn
        
        ''' <summary>
        ''' URLCatalog, URLcss and URLWebsite take elements 15, 16 and 17, which closes the 18
        ''' leading scalar values (positions 0 to 17) before the repeated field groups start.
        ''' </summary>
        Private columnURLCatalog As DataColumn
        
        Private columnURLcss As DataColumn
        
        Private columnURLWebsite As DataColumn
        
        ''' <summary>
        ''' Product field caption k lands at array position 17 + k, so caption 1 is element 18,
        ''' caption 4 is element 21 and caption 15 is element 32.
        ''' </summary>
        Private columnProductsAddFieldCaption1 As DataColumn
        
        Private columnProductsAddFieldCaption2 As DataColumn
        
        Private columnProductsAddFieldCaption3 As DataColumn
        
        Private columnProductsAddFieldCaption4 As DataColumn
        
        Private columnProductsAddFieldCaption5 As DataColumn
        
        Private columnProductsAddFieldCaption6 As DataColumn
        
        Private columnProductsAddFieldCaption7 As DataColumn
        
        Private columnProductsAddFieldCaption8 As DataColumn
        
        Private columnProductsAddFieldCaption9 As DataColumn
        
        Private columnProductsAddFieldCaption10 As DataColumn
        
        Private columnProductsAddFieldCaption11 As DataColumn
        
        Private columnProductsAddFieldCaption12 As DataColumn
        
        Private columnProductsAddFieldCaption13 As DataColumn
        
        Private columnProductsAddFieldCaption14 As DataColumn
        
        Private columnProductsAddFieldCaption15 As DataColumn
        
        ''' <summary>
        ''' Product field name k lands at position 32 + k, giving 33 for name 1 and 47 for name 15;
        ''' the caption, name and active groups sit one after another rather than interleaved per
        ''' field.
        ''' </summary>
        Private columnProductsAddFieldName1 As DataColumn
        
        Private columnProductsAddFieldName2 As DataColumn
        
        Private columnProductsAddFieldName3 As DataColumn
        
        Private columnProductsAddFieldName4 As DataColumn
        
        Private columnProductsAddFieldName5 As DataColumn
        
        Private columnProductsAddFieldName6 As DataColumn
        
        Private columnProductsAddFieldName7 As DataColumn
        
        Private columnProductsAddFieldName8 As DataColumn
        
        Private columnProductsAddFieldName9 As DataColumn
        
        Private columnProductsAddFieldName10 As DataColumn
        
        Private columnProductsAddFieldName11 As DataColumn
        
        Private columnProductsAddFieldName12 As DataColumn
        
        Private columnProductsAddFieldName13 As DataColumn
        
        Private columnProductsAddFieldName14 As DataColumn
        
        Private columnProductsAddFieldName15 As DataColumn
        
        ''' <summary>
        ''' Product field active flag k lands at position 47 + k (48 to 62). Like every argument it
        ''' is passed as String; if this column's DataType is not String, the text must convert to
        ''' it when ItemArray is set, or that assignment throws.
        ''' </summary>
        Private columnProductsAddFieldActive1 As DataColumn
        
        Private columnProductsAddFieldActive2 As DataColumn
        
        Private columnProductsAddFieldActive3 As DataColumn
        
        Private columnProductsAddFieldActive4 As DataColumn
        
        Private columnProductsAddFieldActive5 As DataColumn
        
        Private columnProductsAddFieldActive6 As DataColumn
        
        Private columnProductsAddFieldActive7 As DataColumn
        
        Private columnProductsAddFieldActive8 As DataColumn
        
        Private columnProductsAddFieldActive9 As DataColumn
        
        Private columnProductsAddFieldActive10 As DataColumn
        
        Private columnProductsAddFieldActive11 As DataColumn
        
        Private columnProductsAddFieldActive12 As DataColumn
        
        Private columnProductsAddFieldActive13 As DataColumn
        
        Private columnProductsAddFieldActive14 As DataColumn
        
        Private columnProductsAddFieldActive15 As DataColumn
        
        ''' <summary>
        ''' Attribute field caption k lands at position 62 + k, so the five captions fill elements
        ''' 63 to 67.
        ''' </summary>
        Private columnProductsAddAttrFieldCaption1 As DataColumn
        
        Private columnProductsAddAttrFieldCaption2 As DataColumn
        
        Private columnProductsAddAttrFieldCaption3 As DataColumn
        
        Private columnProductsAddAttrFieldCaption4 As DataColumn
        
        Private columnProductsAddAttrFieldCaption5 As DataColumn
        
        ''' <summary>
        ''' Attribute field name k lands at position 67 + k, elements 68 to 72.
        ''' </summary>
        Private columnProductsAddAttrFieldName1 As DataColumn
        
        Private columnProductsAddAttrFieldName2 As DataColumn
        
        Private columnProductsAddAttrFieldName3 As DataColumn
        
        Private columnProductsAddAttrFieldName4 As DataColumn
        
        Private columnProductsAddAttrFieldName5 As DataColumn
        
        ''' <summary>
        ''' Attribute field active flag k lands at position 72 + k, elements 73 to 77; the same
        ''' string conversion rule as for the product active flags applies.
        ''' </summary>
        Private columnProductsAddAttrFieldActive1 As DataColumn
        
        Private columnProductsAddAttrFieldActive2 As DataColumn
        
        Private columnProductsAddAttrFieldActive3 As DataColumn
        
        Private columnProductsAddAttrFieldActive4 As DataColumn
        
        Private columnProductsAddAttrFieldActive5 As DataColumn
        
        ''' <summary>
        ''' Description field caption k lands at position 77 + k, so the ten captions fill elements
        ''' 78 to 87, for example caption 10 at 87.
        ''' </summary>
        Private columnProductsAddDescrFieldCaption1 As DataColumn
        
        Private columnProductsAddDescrFieldCaption2 As DataColumn
        
        Private columnProductsAddDescrFieldCaption3 As DataColumn
        
        Private columnProductsAddDescrFieldCaption4 As DataColumn
        
        Private columnProductsAddDescrFieldCaption5 As DataColumn
        
        Private columnProductsAddDescrFieldCaption6 As DataColumn
        
        Private columnProductsAddDescrFieldCaption7 As DataColumn
        
        Private columnProductsAddDescrFieldCaption8 As DataColumn
        
        Private columnProductsAddDescrFieldCaption9 As DataColumn
        
        Private columnProductsAddDescrFieldCaption10 As DataColumn
        
        ''' <summary>
        ''' Description field name k lands at position 87 + k, elements 88 to 97.
        ''' </summary>
        Private columnProductsAddDescrFieldName1 As DataColumn
        
        Private columnProductsAddDescrFieldName2 As DataColumn
        
        Private columnProductsAddDescrFieldName3 As DataColumn
        
        Private columnProductsAddDescrFieldName4 As DataColumn
        
        Private columnProductsAddDescrFieldName5 As DataColumn
        
        Private columnProductsAddDescrFieldName6 As DataColumn
        
        Private columnProductsAddDescrFieldName7 As DataColumn
        
        Private columnProductsAddDescrFieldName8 As DataColumn
        
        Private columnProductsAddDescrFieldName9 As DataColumn
        
        Private columnProductsAddDescrFieldName10 As DataColumn
        
        ''' <summary>
        ''' Description field active flag k lands at position 97 + k, elements 98 to 107, which ends
        ''' the repeated groups: 45 product, 15 attribute and 30 description values.
        ''' </summary>
        Private columnProductsAddDescrFieldActive1 As DataColumn
        
        Private columnProductsAddDescrFieldActive2 As DataColumn
        
        Private columnProductsAddDescrFieldActive3 As DataColumn
        
        Private columnProductsAddDescrFieldActive4 As DataColumn
        
        Private columnProductsAddDescrFieldActive5 As DataColumn
        
        Private columnProductsAddDescrFieldActive6 As DataColumn
        
        Private columnProductsAddDescrFieldActive7 As DataColumn
        
        Private columnProductsAddDescrFieldActive8 As DataColumn
        
        Private columnProductsAddDescrFieldActive9 As DataColumn
        
        Private columnProductsAddDescrFieldActive10 As DataColumn
        
        ''' <summary>
        ''' TaxInc is element 108, the first of the nine trailing scalar values.
        ''' </summary>
        Private columnTaxInc As DataColumn
        
        ''' <summary>
        ''' FTPPassive, FTPPort and FTPProxy take elements 109, 110 and 111; the port is passed as
        ''' text like the rest, so any numeric column type would depend on conversion at ItemArray
        ''' time.
        ''' </summary>
        Private columnFTPPassive As DataColumn
        
        Private columnFTPPort As DataColumn
        
        Private columnFTPProxy As DataColumn
        
        ''' <summary>
        ''' ProfileName is element 112.
        ''' </summary>
        Private columnProfileName As DataColumn
        
        ''' <summary>
        ''' FTPImagesDir1 is element 113 and is kept apart from the FTP group at positions 1 to 5.
        ''' </summary>
        Private columnFTPImagesDir1 As DataColumn
        
        ''' <summary>
        ''' APPLanguage1 is element 114.
        ''' </summary>
        Private columnAPPLanguage1 As DataColumn
        
        ''' <summary>
        ''' ConnectionType is element 115.
        ''' </summary>
        Private columnConnectionType As DataColumn
        
        ''' <summary>
        ''' MySQLPort is the last element, 116, so the table needs at least 117 columns for every
        ''' argument to be stored; any column inserted earlier in the schema would shift this and
        ''' every later value onto the wrong column.
        ''' </summary>
        Private columnMySQLPort As DataColumn
        
        ''' <summary>
        ''' Builds, stores and returns one row from 117 string arguments. The values are written by
        ''' column ordinal, not by name, so the argument order here is the contract with the table's
        ''' column order. The row is attached to this table before it is returned.
        ''' </summary>
        Public Overloads Function AddMainRow( _
                    ByVal Test As String,  _
                    ByVal FTPBasedir As String,  _
                    ByVal FTPHost As String,  _
                    ByVal FTPUser As String,  _
                    ByVal FTPPassword As String,  _
                    ByVal FTPCatalogdir As String,  _
                    ByVal ImagesFolder As String,  _
                    ByVal MySQLHost As String,  _
                    ByVal MySQLDatabase As String,  _
                    ByVal MySQLServer As String,  _
                    ByVal MySQLUser As String,  _
                    ByVal MySQLPassword As String,  _
                    ByVal TablePrefix As String,  _
                    ByVal phpPassword As String,  _
                    ByVal phpURL As String,  _
                    ByVal URLCatalog As String,  _
                    ByVal URLcss As String,  _
                    ByVal URLWebsite As String,  _
                    ByVal ProductsAddFieldCaption1 As String,  _
                    ByVal ProductsAddFieldCaption2 As String,  _
                    ByVal ProductsAddFieldCaption3 As String,  _
                    ByVal ProductsAddFieldCaption4 As String,  _
                    ByVal ProductsAddFieldCaption5 As String,  _
                    ByVal ProductsAddFieldCaption6 As String,  _
                    ByVal ProductsAddFieldCaption7 As String,  _
                    ByVal ProductsAddFieldCaption8 As String,  _
                    ByVal ProductsAddFieldCaption9 As String,  _
                    ByVal ProductsAddFieldCaption10 As String,  _
                    ByVal ProductsAddFieldCaption11 As String,  _
                    ByVal ProductsAddFieldCaption12 As String,  _
                    ByVal ProductsAddFieldCaption13 As String,  _
                    ByVal ProductsAddFieldCaption14 As String,  _
                    ByVal ProductsAddFieldCaption15 As String,  _
                    ByVal ProductsAddFieldName1 As String,  _
                    ByVal ProductsAddFieldName2 As String,  _
                    ByVal ProductsAddFieldName3 As String,  _
                    ByVal ProductsAddFieldName4 As String,  _
                    ByVal ProductsAddFieldName5 As String,  _
                    ByVal ProductsAddFieldName6 As String,  _
                    ByVal ProductsAddFieldName7 As String,  _
                    ByVal ProductsAddFieldName8 As String,  _
                    ByVal ProductsAddFieldName9 As String,  _
                    ByVal ProductsAddFieldName10 As String,  _
                    ByVal ProductsAddFieldName11 As String,  _
                    ByVal ProductsAddFieldName12 As String,  _
                    ByVal ProductsAddFieldName13 As String,  _
                    ByVal ProductsAddFieldName14 As String,  _
                    ByVal ProductsAddFieldName15 As String,  _
                    ByVal ProductsAddFieldActive1 As String,  _
                    ByVal ProductsAddFieldActive2 As String,  _
                    ByVal ProductsAddFieldActive3 As String,  _
                    ByVal ProductsAddFieldActive4 As String,  _
                    ByVal ProductsAddFieldActive5 As String,  _
                    ByVal ProductsAddFieldActive6 As String,  _
                    ByVal ProductsAddFieldActive7 As String,  _
                    ByVal ProductsAddFieldActive8 As String,  _
                    ByVal ProductsAddFieldActive9 As String,  _
                    ByVal ProductsAddFieldActive10 As String,  _
                    ByVal ProductsAddFieldActive11 As String,  _
                    ByVal ProductsAddFieldActive12 As String,  _
                    ByVal ProductsAddFieldActive13 As String,  _
                    ByVal ProductsAddFieldActive14 As String,  _
                    ByVal ProductsAddFieldActive15 As String,  _
                    ByVal ProductsAddAttrFieldCaption1 As String,  _
                    ByVal ProductsAddAttrFieldCaption2 As String,  _
                    ByVal ProductsAddAttrFieldCaption3 As String,  _
                    ByVal ProductsAddAttrFieldCaption4 As String,  _
                    ByVal ProductsAddAttrFieldCaption5 As String,  _
                    ByVal ProductsAddAttrFieldName1 As String,  _
                    ByVal ProductsAddAttrFieldName2 As String,  _
                    ByVal ProductsAddAttrFieldName3 As String,  _
                    ByVal ProductsAddAttrFieldName4 As String,  _
                    ByVal ProductsAddAttrFieldName5 As String,  _
                    ByVal ProductsAddAttrFieldActive1 As String,  _
                    ByVal ProductsAddAttrFieldActive2 As String,  _
                    ByVal ProductsAddAttrFieldActive3 As String,  _
                    ByVal ProductsAddAttrFieldActive4 As String,  _
                    ByVal ProductsAddAttrFieldActive5 As String,  _
                    ByVal ProductsAddDescrFieldCaption1 As String,  _
                    ByVal ProductsAddDescrFieldCaption2 As String,  _
                    ByVal ProductsAddDescrFieldCaption3 As String,  _
                    ByVal ProductsAddDescrFieldCaption4 As String,  _
                    ByVal ProductsAddDescrFieldCaption5 As String,  _
                    ByVal ProductsAddDescrFieldCaption6 As String,  _
                    ByVal ProductsAddDescrFieldCaption7 As String,  _
                    ByVal ProductsAddDescrFieldCaption8 As String,  _
                    ByVal ProductsAddDescrFieldCaption9 As String,  _
                    ByVal ProductsAddDescrFieldCaption10 As String,  _
                    ByVal ProductsAddDescrFieldName1 As String,  _
                    ByVal ProductsAddDescrFieldName2 As String,  _
                    ByVal ProductsAddDescrFieldName3 As String,  _
                    ByVal ProductsAddDescrFieldName4 As String,  _
                    ByVal ProductsAddDescrFieldName5 As String,  _
                    ByVal ProductsAddDescrFieldName6 As String,  _
                    ByVal ProductsAddDescrFieldName7 As String,  _
                    ByVal ProductsAddDescrFieldName8 As String,  _
                    ByVal ProductsAddDescrFieldName9 As String,  _
                    ByVal ProductsAddDescrFieldName10 As String,  _
                    ByVal ProductsAddDescrFieldActive1 As String,  _
                    ByVal ProductsAddDescrFieldActive2 As String,  _
                    ByVal ProductsAddDescrFieldActive3 As String,  _
                    ByVal ProductsAddDescrFieldActive4 As String,  _
                    ByVal ProductsAddDescrFieldActive5 As String,  _
                    ByVal ProductsAddDescrFieldActive6 As String,  _
                    ByVal ProductsAddDescrFieldActive7 As String,  _
                    ByVal ProductsAddDescrFieldActive8 As String,  _
                    ByVal ProductsAddDescrFieldActive9 As String,  _
                    ByVal ProductsAddDescrFieldActive10 As String,  _
                    ByVal TaxInc As String,  _
                    ByVal FTPPassive As String,  _
                    ByVal FTPPort As String,  _
                    ByVal FTPProxy As String,  _
                    ByVal ProfileName As String,  _
                    ByVal FTPImagesDir1 As String,  _
                    ByVal APPLanguage1 As String,  _
                    ByVal ConnectionType As String,  _
                    ByVal MySQLPort As String) As MainRow
            ' NewRow gives a detached row with this table's schema; the CType throws
            ' InvalidCastException if NewRow yields a row that is not a MainRow.
            Dim rowMainRow As MainRow = CType(Me.NewRow,MainRow)
            ' Array element i goes to the column at ordinal i, so this list must keep exactly the
            ' order of the parameters and of the table's columns; reordering it silently moves
            ' values between columns.
            Dim columnValuesArray() As Object = New Object() {Test, FTPBasedir, FTPHost, FTPUser, FTPPassword, FTPCatalogdir, ImagesFolder, MySQLHost, MySQLDatabase, MySQLServer, MySQLUser, MySQLPassword, TablePrefix, phpPassword, phpURL, URLCatalog, URLcss, URLWebsite, ProductsAddFieldCaption1, ProductsAddFieldCaption2, ProductsAddFieldCaption3, ProductsAddFieldCaption4, ProductsAddFieldCaption5, ProductsAddFieldCaption6, ProductsAddFieldCaption7, ProductsAddFieldCaption8, ProductsAddFieldCaption9, ProductsAddFieldCaption10, ProductsAddFieldCaption11, ProductsAddFieldCaption12, ProductsAddFieldCaption13, ProductsAddFieldCaption14, ProductsAddFieldCaption15, ProductsAddFieldName1, ProductsAddFieldName2, ProductsAddFieldName3, ProductsAddFieldName4, ProductsAddFieldName5, ProductsAddFieldName6, ProductsAddFieldName7, ProductsAddFieldName8, ProductsAddFieldName9, ProductsAddFieldName10, ProductsAddFieldName11, ProductsAddFieldName12, ProductsAddFieldName13, ProductsAddFieldName14, ProductsAddFieldName15, ProductsAddFieldActive1, ProductsAddFieldActive2, ProductsAddFieldActive3, ProductsAddFieldActive4, ProductsAddFieldActive5, ProductsAddFieldActive6, ProductsAddFieldActive7, ProductsAddFieldActive8, ProductsAddFieldActive9, ProductsAddFieldActive10, ProductsAddFieldActive11, ProductsAddFieldActive12, ProductsAddFieldActive13, ProductsAddFieldActive14, ProductsAddFieldActive15, ProductsAddAttrFieldCaption1, ProductsAddAttrFieldCaption2, ProductsAddAttrFieldCaption3, ProductsAddAttrFieldCaption4, ProductsAddAttrFieldCaption5, ProductsAddAttrFieldName1, ProductsAddAttrFieldName2, ProductsAddAttrFieldName3, ProductsAddAttrFieldName4, ProductsAddAttrFieldName5, ProductsAddAttrFieldActive1, ProductsAddAttrFieldActive2, ProductsAddAttrFieldActive3, ProductsAddAttrFieldActive4, ProductsAddAttrFieldActive5, ProductsAddDescrFieldCaption1, ProductsAddDescrFieldCaption2, ProductsAddDescrFieldCaption3, ProductsAddDescrFieldCaption4, ProductsAddDescrFieldCaption5, ProductsAddDescrFieldCaption6, ProductsAddDescrFieldCaption7, ProductsAddDescrFieldCaption8, ProductsAddDescrFieldCaption9, ProductsAddDescrFieldCaption10, ProductsAddDescrFieldName1, ProductsAddDescrFieldName2, ProductsAddDescrFieldName3, ProductsAddDescrFieldName4, ProductsAddDescrFieldName5, ProductsAddDescrFieldName6, ProductsAddDescrFieldName7, ProductsAddDescrFieldName8, ProductsAddDescrFieldName9, ProductsAddDescrFieldName10, ProductsAddDescrFieldActive1, ProductsAddDescrFieldActive2, ProductsAddDescrFieldActive3, ProductsAddDescrFieldActive4, ProductsAddDescrFieldActive5, ProductsAddDescrFieldActive6, ProductsAddDescrFieldActive7, ProductsAddDescrFieldActive8, ProductsAddDescrFieldActive9, ProductsAddDescrFieldActive10, TaxInc, FTPPassive, FTPPort, FTPProxy, ProfileName, FTPImagesDir1, APPLanguage1, ConnectionType, MySQLPort}
            ' Setting ItemArray throws ArgumentException if the array has more elements than the
            ' table has columns, or if a value cannot be converted to its column's type; with
            ' fewer elements, the later columns keep their defaults.
            rowMainRow.ItemArray = columnValuesArray
            ' Adding attaches the row to Rows in the Added state; a constraint failure such as a
            ' null in a column that disallows it throws here, and the row is then not in the
            ' table.
            Me.Rows.Add(rowMainRow)
            ' The returned row is the same object now held in Rows, so later edits through it
            ' change the stored row.
            Return rowMainRow
        End Function
        
        ''' <summary>
        ''' Lets For Each run directly over the table, yielding the rows of the Rows collection in
        ''' their current order; items come back as Object, typed as whatever NewRow created.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Overrides Clone so the copy is a MainDataTable with its column fields bound, not a bare
        ''' DataTable; the base clone copies structure only, so the copy has no rows.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' The base Clone creates the new instance through CreateInstance, which is why this
            ' CType succeeds; without that override the base would build a plain DataTable and the
            ' cast would fail.
            Dim cln As MainDataTable = CType(MyBase.Clone,MainDataTable)
            ' The clone's column fields start as Nothing because only the columns are copied;
            ' InitVars binds them to the clone's own DataColumn objects, not to this table's.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning MainDataTable here is what keeps instances made by the base DataTable
        ''' machinery, Clone included, of this derived type.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New MainDataTable
        End Function
        
        ''' <summary>
        ''' Binds every column field to the column of the same name in Columns, and must be called
        ''' whenever the column set is new, as after Clone. Each lookup uses the collection's name
        ''' indexer, which returns Nothing for a name it doesn't hold, so a missing column raises no
        ''' error here and its field just stays Nothing.
        ''' </summary>
        Friend Sub InitVars()
            ' Binding by name makes these lines independent of column order, unlike AddMainRow;
            ' renaming a column in the schema affects only the one matching line.
            Me.columnTest = Me.Columns("Test")
            Me.columnFTPBasedir = Me.Columns("FTPBasedir")
            Me.columnFTPHost = Me.Columns("FTPHost")
            Me.columnFTPUser = Me.Columns("FTPUser")
            Me.columnFTPPassword = Me.Columns("FTPPassword")
            Me.columnFTPCatalogdir = Me.Columns("FTPCatalogdir")
            Me.columnImagesFolder = Me.Columns("ImagesFolder")
            Me.columnMySQLHost = Me.Columns("MySQLHost")
            Me.columnMySQLDatabase = Me.Columns("MySQLDatabase")
            Me.columnMySQLServer = Me.Columns("MySQLServer")
            Me.columnMySQLUser = Me.Columns("MySQLUser")
            Me.columnMySQLPassword = Me.Columns("MySQLPassword")
            Me.columnTablePrefix = Me.Columns("TablePrefix")
            Me.columnphpPassword = Me.Columns("phpPassword")
            Me.columnphpURL = Me.Columns("phpURL")
            Me.columnURLCatalog = Me.Columns("URLCatalog")
            Me.columnURLcss = Me.Columns("URLcss")
            Me.columnURLWebsite = Me.Columns("URLWebsite")
            ' The three product groups are bound as 15 captions, 15 names and then 15 active
            ' flags, mirroring the field order; because the lookup is by name, the order of these
            ' lines has no effect on which column each field gets.
            Me.columnProductsAddFieldCaption1 = Me.Columns("ProductsAddFieldCaption1")
            Me.columnProductsAddFieldCaption2 = Me.Columns("ProductsAddFieldCaption2")
            Me.columnProductsAddFieldCaption3 = Me.Columns("ProductsAddFieldCaption3")
            Me.columnProductsAddFieldCaption4 = Me.Columns("ProductsAddFieldCaption4")
            Me.columnProductsAddFieldCaption5 = Me.Columns("ProductsAddFieldCaption5")
            Me.columnProductsAddFieldCaption6 = Me.Columns("ProductsAddFieldCaption6")
            Me.columnProductsAddFieldCaption7 = Me.Columns("ProductsAddFieldCaption7")
            Me.columnProductsAddFieldCaption8 = Me.Columns("ProductsAddFieldCaption8")
            Me.columnProductsAddFieldCaption9 = Me.Columns("ProductsAddFieldCaption9")
            Me.columnProductsAddFieldCaption10 = Me.Columns("ProductsAddFieldCaption10")
            Me.columnProductsAddFieldCaption11 = Me.Columns("ProductsAddFieldCaption11")
            Me.columnProductsAddFieldCaption12 = Me.Columns("ProductsAddFieldCaption12")
            Me.columnProductsAddFieldCaption13 = Me.Columns("ProductsAddFieldCaption13")
            Me.columnProductsAddFieldCaption14 = Me.Columns("ProductsAddFieldCaption14")
            Me.columnProductsAddFieldCaption15 = Me.Columns("ProductsAddFieldCaption15")
            Me.columnProductsAddFieldName1 = Me.Columns("ProductsAddFieldName1")
            Me.columnProductsAddFieldName2 = Me.Columns("ProductsAddFieldName2")
            Me.columnProductsAddFieldName3 = Me.Columns("ProductsAddFieldName3")
            Me.columnProductsAddFieldName4 = Me.Columns("ProductsAddFieldName4")
            Me.columnProductsAddFieldName5 = Me.Columns("ProductsAddFieldName5")
            Me.columnProductsAddFieldName6 = Me.Columns("ProductsAddFieldName6")
            Me.columnProductsAddFieldName7 = Me.Columns("ProductsAddFieldName7")
            Me.columnProductsAddFieldName8 = Me.Columns("ProductsAddFieldName8")
            Me.columnProductsAddFieldName9 = Me.Columns("ProductsAddFieldName9")
            Me.columnProductsAddFieldName10 = Me.Columns("ProductsAddFieldName10")
            Me.columnProductsAddFieldName11 = Me.Columns("ProductsAddFieldName11")
            Me.columnProductsAddFieldName12 = Me.Columns("ProductsAddFieldName12")
            Me.columnProductsAddFieldName13 = Me.Columns("ProductsAddFieldName13")
            Me.columnProductsAddFieldName14 = Me.Columns("ProductsAddFieldName14")
            Me.columnProductsAddFieldName15 = Me.Columns("ProductsAddFieldName15")
            Me.columnProductsAddFieldActive1 = Me.Columns("ProductsAddFieldActive1")
            Me.columnProductsAddFieldActive2 = Me.Columns("ProductsAddFieldActive2")
            Me.columnProductsAddFieldActive3 = Me.Columns("ProductsAddFieldActive3")
            Me.columnProductsAddFieldActive4 = Me.Columns("ProductsAddFieldActive4")
            Me.columnProductsAddFieldActive5 = Me.Columns("ProductsAddFieldActive5")
            Me.columnProductsAddFieldActive6 = Me.Columns("ProductsAddFieldActive6")
            Me.columnProductsAddFieldActive7 = Me.Columns("ProductsAddFieldActive7")
            Me.columnProductsAddFieldActive8 = Me.Columns("ProductsAddFieldActive8")
            Me.columnProductsAddFieldActive9 = Me.Columns("ProductsAddFieldActive9")
            Me.columnProductsAddFieldActive10 = Me.Columns("ProductsAddFieldActive10")
            Me.columnProductsAddFieldActive11 = Me.Columns("ProductsAddFieldActive11")
            Me.columnProductsAddFieldActive12 = Me.Columns("ProductsAddFieldActive12")
            Me.columnProductsAddFieldActive13 = Me.Columns("ProductsAddFieldActive13")
            Me.columnProductsAddFieldActive14 = Me.Columns("ProductsAddFieldActive14")
            Me.columnProductsAddFieldActive15 = Me.Columns("ProductsAddFieldActive15")
            ' Attribute fields bind 5 captions, 5 names and 5 active flags, matching AddMainRow's
            ' elements 63 to 77 by name rather than by position.
            Me.columnProductsAddAttrFieldCaption1 = Me.Columns("ProductsAddAttrFieldCaption1")
            Me.columnProductsAddAttrFieldCaption2 = Me.Columns("ProductsAddAttrFieldCaption2")
            Me.columnProductsAddAttrFieldCaption3 = Me.Columns("ProductsAddAttrFieldCaption3")
            Me.columnProductsAddAttrFieldCaption4 = Me.Columns("ProductsAddAttrFieldCaption4")
            Me.columnProductsAddAttrFieldCaption5 = Me.Columns("ProductsAddAttrFieldCaption5")
            Me.columnProductsAddAttrFieldName1 = Me.Columns("ProductsAddAttrFieldName1")
            Me.columnProductsAddAttrFieldName2 = Me.Columns("ProductsAddAttrFieldName2")
            Me.columnProductsAddAttrFieldName3 = Me.Columns("ProductsAddAttrFieldName3")
            Me.columnProductsAddAttrFieldName4 = Me.Columns("ProductsAddAttrFieldName4")
            Me.columnProductsAddAttrFieldName5 = Me.Columns("ProductsAddAttrFieldName5")
            Me.columnProductsAddAttrFieldActive1 = Me.Columns("ProductsAddAttrFieldActive1")
            Me.columnProductsAddAttrFieldActive2 = Me.Columns("ProductsAddAttrFieldActive2")
            Me.columnProductsAddAttrFieldActive3 = Me.Columns("ProductsAddAttrFieldActive3")
            Me.columnProductsAddAttrFieldActive4 = Me.Columns("ProductsAddAttrFieldActive4")
            Me.columnProductsAddAttrFieldActive5 = Me.Columns("ProductsAddAttrFieldActive5")
            ' Description fields bind 10 captions, 10 names and 10 active flags, matching elements
            ' 78 to 107.
            Me.columnProductsAddDescrFieldCaption1 = Me.Columns("ProductsAddDescrFieldCaption1")
            Me.columnProductsAddDescrFieldCaption2 = Me.Columns("ProductsAddDescrFieldCaption2")
            Me.columnProductsAddDescrFieldCaption3 = Me.Columns("ProductsAddDescrFieldCaption3")
            Me.columnProductsAddDescrFieldCaption4 = Me.Columns("ProductsAddDescrFieldCaption4")
            Me.columnProductsAddDescrFieldCaption5 = Me.Columns("ProductsAddDescrFieldCaption5")
            Me.columnProductsAddDescrFieldCaption6 = Me.Columns("ProductsAddDescrFieldCaption6")
            Me.columnProductsAddDescrFieldCaption7 = Me.Columns("ProductsAddDescrFieldCaption7")
            Me.columnProductsAddDescrFieldCaption8 = Me.Columns("ProductsAddDescrFieldCaption8")
            Me.columnProductsAddDescrFieldCaption9 = Me.Columns("ProductsAddDescrFieldCaption9")
            Me.columnProductsAddDescrFieldCaption10 = Me.Columns("ProductsAddDescrFieldCaption10")
            Me.columnProductsAddDescrFieldName1 = Me.Columns("ProductsAddDescrFieldName1")
            Me.columnProductsAddDescrFieldName2 = Me.Columns("ProductsAddDescrFieldName2")
            Me.columnProductsAddDescrFieldName3 = Me.Columns("ProductsAddDescrFieldName3")
            Me.columnProductsAddDescrFieldName4 = Me.Columns("ProductsAddDescrFieldName4")
            Me.columnProductsAddDescrFieldName5 = Me.Columns("ProductsAddDescrFieldName5")
            Me.columnProductsAddDescrFieldName6 = Me.Columns("ProductsAddDescrFieldName6")
            Me.columnProductsAddDescrFieldName7 = Me.Columns("ProductsAddDescrFieldName7")
            Me.columnProductsAddDescrFieldName8 = Me.Columns("ProductsAddDescrFieldName8")
            Me.columnProductsAddDescrFieldName9 = Me.Columns("ProductsAddDescrFieldName9")
            Me.columnProductsAddDescrFieldName10 = Me.Columns("ProductsAddDescrFieldName10")
            Me.columnProductsAddDescrFieldActive1 = Me.Columns("ProductsAddDescrFieldActive1")
            Me.columnProductsAddDescrFieldActive2 = Me.Columns("ProductsAddDescrFieldActive2")
            Me.columnProductsAddDescrFieldActive3 = Me.Columns("ProductsAddDescrFieldActive3")
            Me.columnProductsAddDescrFieldActive4 = Me.Columns("ProductsAddDescrFieldActive4")
            Me.columnProductsAddDescrFieldActive5 = Me.Columns("ProductsAddDescrFieldActive5")
            Me.columnProductsAddDescrFieldActive6 = Me.Columns("ProductsAddDescrFieldActive6")
            Me.columnProductsAddDescrFieldActive7 = Me.Columns("ProductsAddDescrFieldActive7")
            Me.columnProductsAddDescrFieldActive8 = Me.Columns("ProductsAddDescrFieldActive8")
            Me.columnProductsAddDescrFieldActive9 = Me.Columns("ProductsAddDescrFieldActive9")
            Me.columnProductsAddDescrFieldActive10 = Me.Columns("ProductsAddDescrFieldActive10")
            ' The trailing nine bindings pair with AddMainRow's final elements 108 to 116, from
            ' TaxInc through MySQLPort.
            Me.columnTaxInc = Me.Columns("TaxInc")
            Me.columnFTPPassive = Me.Columns("FTPPassive")
            Me.columnFTPPort = Me.Columns("FTPPort")
            Me.columnFTPProxy = Me.Columns("FTPProxy")
            Me.columnProfileName = Me.Columns("ProfileName")
            Me.columnFTPImagesDir1 = Me.Columns("FTPImagesDir1")
            Me.columnAPPLanguage1 = Me.Columns("APPLanguage1")
            Me.columnConnectionType = Me.Columns("ConnectionType")
            ' MySQLPort is the 117th binding, so every declared column field is assigned once in
            ' this method; repeating the call simply looks each column up again and overwrites the
            ' fields.
            Me.columnMySQLPort = Me.Columns("MySQLPort")
        End Sub
    End Class
    
End Class
