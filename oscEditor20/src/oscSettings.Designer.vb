Partial Public Class oscSettings
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MainDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.columnTest = New Global.System.Data.DataColumn("Test", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTest)
            Me.columnFTPBasedir = New Global.System.Data.DataColumn("FTPBasedir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTPBasedir)
            Me.columnFTPHost = New Global.System.Data.DataColumn("FTPHost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTPHost)
            Me.columnFTPUser = New Global.System.Data.DataColumn("FTPUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTPUser)
            Me.columnFTPPassword = New Global.System.Data.DataColumn("FTPPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTPPassword)
            Me.columnFTPCatalogdir = New Global.System.Data.DataColumn("FTPCatalogdir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTPCatalogdir)
            Me.columnImagesFolder = New Global.System.Data.DataColumn("ImagesFolder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImagesFolder)
            Me.columnMySQLHost = New Global.System.Data.DataColumn("MySQLHost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMySQLHost)
            Me.columnMySQLDatabase = New Global.System.Data.DataColumn("MySQLDatabase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMySQLDatabase)
            Me.columnMySQLServer = New Global.System.Data.DataColumn("MySQLServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMySQLServer)
            Me.columnMySQLUser = New Global.System.Data.DataColumn("MySQLUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMySQLUser)
            Me.columnMySQLPassword = New Global.System.Data.DataColumn("MySQLPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMySQLPassword)
            Me.columnTablePrefix = New Global.System.Data.DataColumn("TablePrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTablePrefix)
            Me.columnphpPassword = New Global.System.Data.DataColumn("phpPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnphpPassword)
            Me.columnphpURL = New Global.System.Data.DataColumn("phpURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnphpURL)
            Me.columnURLCatalog = New Global.System.Data.DataColumn("URLCatalog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnURLCatalog)
            Me.columnURLcss = New Global.System.Data.DataColumn("URLcss", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnURLcss)
            Me.columnURLWebsite = New Global.System.Data.DataColumn("URLWebsite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnURLWebsite)
            Me.columnProductsAddFieldCaption1 = New Global.System.Data.DataColumn("ProductsAddFieldCaption1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldCaption1)
            Me.columnProductsAddFieldCaption2 = New Global.System.Data.DataColumn("ProductsAddFieldCaption2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldCaption2)
            Me.columnProductsAddFieldCaption3 = New Global.System.Data.DataColumn("ProductsAddFieldCaption3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldCaption3)
            Me.columnProductsAddFieldCaption4 = New Global.System.Data.DataColumn("ProductsAddFieldCaption4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldCaption4)
            Me.columnProductsAddFieldCaption5 = New Global.System.Data.DataColumn("ProductsAddFieldCaption5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldCaption5)
            Me.columnProductsAddFieldCaption6 = New Global.System.Data.DataColumn("ProductsAddFieldCaption6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldCaption6)
            Me.columnProductsAddFieldCaption7 = New Global.System.Data.DataColumn("ProductsAddFieldCaption7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldCaption7)
            Me.columnProductsAddFieldCaption8 = New Global.System.Data.DataColumn("ProductsAddFieldCaption8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldCaption8)
            Me.columnProductsAddFieldCaption9 = New Global.System.Data.DataColumn("ProductsAddFieldCaption9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldCaption9)
            Me.columnProductsAddFieldCaption10 = New Global.System.Data.DataColumn("ProductsAddFieldCaption10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldCaption10)
            Me.columnProductsAddFieldCaption11 = New Global.System.Data.DataColumn("ProductsAddFieldCaption11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldCaption11)
            Me.columnProductsAddFieldCaption12 = New Global.System.Data.DataColumn("ProductsAddFieldCaption12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldCaption12)
            Me.columnProductsAddFieldCaption13 = New Global.System.Data.DataColumn("ProductsAddFieldCaption13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldCaption13)
            Me.columnProductsAddFieldCaption14 = New Global.System.Data.DataColumn("ProductsAddFieldCaption14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldCaption14)
            Me.columnProductsAddFieldCaption15 = New Global.System.Data.DataColumn("ProductsAddFieldCaption15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldCaption15)
            Me.columnProductsAddFieldName1 = New Global.System.Data.DataColumn("ProductsAddFieldName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldName1)
            Me.columnProductsAddFieldName2 = New Global.System.Data.DataColumn("ProductsAddFieldName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldName2)
            Me.columnProductsAddFieldName3 = New Global.System.Data.DataColumn("ProductsAddFieldName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldName3)
            Me.columnProductsAddFieldName4 = New Global.System.Data.DataColumn("ProductsAddFieldName4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldName4)
            Me.columnProductsAddFieldName5 = New Global.System.Data.DataColumn("ProductsAddFieldName5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldName5)
            Me.columnProductsAddFieldName6 = New Global.System.Data.DataColumn("ProductsAddFieldName6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldName6)
            Me.columnProductsAddFieldName7 = New Global.System.Data.DataColumn("ProductsAddFieldName7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldName7)
            Me.columnProductsAddFieldName8 = New Global.System.Data.DataColumn("ProductsAddFieldName8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldName8)
            Me.columnProductsAddFieldName9 = New Global.System.Data.DataColumn("ProductsAddFieldName9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldName9)
            Me.columnProductsAddFieldName10 = New Global.System.Data.DataColumn("ProductsAddFieldName10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldName10)
            Me.columnProductsAddFieldName11 = New Global.System.Data.DataColumn("ProductsAddFieldName11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldName11)
            Me.columnProductsAddFieldName12 = New Global.System.Data.DataColumn("ProductsAddFieldName12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldName12)
            Me.columnProductsAddFieldName13 = New Global.System.Data.DataColumn("ProductsAddFieldName13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldName13)
            Me.columnProductsAddFieldName14 = New Global.System.Data.DataColumn("ProductsAddFieldName14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldName14)
            Me.columnProductsAddFieldName15 = New Global.System.Data.DataColumn("ProductsAddFieldName15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldName15)
            Me.columnProductsAddFieldActive1 = New Global.System.Data.DataColumn("ProductsAddFieldActive1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldActive1)
            Me.columnProductsAddFieldActive2 = New Global.System.Data.DataColumn("ProductsAddFieldActive2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldActive2)
            Me.columnProductsAddFieldActive3 = New Global.System.Data.DataColumn("ProductsAddFieldActive3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldActive3)
            Me.columnProductsAddFieldActive4 = New Global.System.Data.DataColumn("ProductsAddFieldActive4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldActive4)
            Me.columnProductsAddFieldActive5 = New Global.System.Data.DataColumn("ProductsAddFieldActive5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldActive5)
            Me.columnProductsAddFieldActive6 = New Global.System.Data.DataColumn("ProductsAddFieldActive6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldActive6)
            Me.columnProductsAddFieldActive7 = New Global.System.Data.DataColumn("ProductsAddFieldActive7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldActive7)
            Me.columnProductsAddFieldActive8 = New Global.System.Data.DataColumn("ProductsAddFieldActive8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldActive8)
            Me.columnProductsAddFieldActive9 = New Global.System.Data.DataColumn("ProductsAddFieldActive9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldActive9)
            Me.columnProductsAddFieldActive10 = New Global.System.Data.DataColumn("ProductsAddFieldActive10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldActive10)
            Me.columnProductsAddFieldActive11 = New Global.System.Data.DataColumn("ProductsAddFieldActive11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldActive11)
            Me.columnProductsAddFieldActive12 = New Global.System.Data.DataColumn("ProductsAddFieldActive12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldActive12)
            Me.columnProductsAddFieldActive13 = New Global.System.Data.DataColumn("ProductsAddFieldActive13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldActive13)
            Me.columnProductsAddFieldActive14 = New Global.System.Data.DataColumn("ProductsAddFieldActive14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldActive14)
            Me.columnProductsAddFieldActive15 = New Global.System.Data.DataColumn("ProductsAddFieldActive15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddFieldActive15)
            Me.columnProductsAddAttrFieldCaption1 = New Global.System.Data.DataColumn("ProductsAddAttrFieldCaption1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddAttrFieldCaption1)
            Me.columnProductsAddAttrFieldCaption2 = New Global.System.Data.DataColumn("ProductsAddAttrFieldCaption2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddAttrFieldCaption2)
            Me.columnProductsAddAttrFieldCaption3 = New Global.System.Data.DataColumn("ProductsAddAttrFieldCaption3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddAttrFieldCaption3)
            Me.columnProductsAddAttrFieldCaption4 = New Global.System.Data.DataColumn("ProductsAddAttrFieldCaption4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddAttrFieldCaption4)
            Me.columnProductsAddAttrFieldCaption5 = New Global.System.Data.DataColumn("ProductsAddAttrFieldCaption5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddAttrFieldCaption5)
            Me.columnProductsAddAttrFieldName1 = New Global.System.Data.DataColumn("ProductsAddAttrFieldName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddAttrFieldName1)
            Me.columnProductsAddAttrFieldName2 = New Global.System.Data.DataColumn("ProductsAddAttrFieldName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddAttrFieldName2)
            Me.columnProductsAddAttrFieldName3 = New Global.System.Data.DataColumn("ProductsAddAttrFieldName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddAttrFieldName3)
            Me.columnProductsAddAttrFieldName4 = New Global.System.Data.DataColumn("ProductsAddAttrFieldName4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddAttrFieldName4)
            Me.columnProductsAddAttrFieldName5 = New Global.System.Data.DataColumn("ProductsAddAttrFieldName5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddAttrFieldName5)
            Me.columnProductsAddAttrFieldActive1 = New Global.System.Data.DataColumn("ProductsAddAttrFieldActive1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddAttrFieldActive1)
            Me.columnProductsAddAttrFieldActive2 = New Global.System.Data.DataColumn("ProductsAddAttrFieldActive2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddAttrFieldActive2)
            Me.columnProductsAddAttrFieldActive3 = New Global.System.Data.DataColumn("ProductsAddAttrFieldActive3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddAttrFieldActive3)
            Me.columnProductsAddAttrFieldActive4 = New Global.System.Data.DataColumn("ProductsAddAttrFieldActive4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddAttrFieldActive4)
            Me.columnProductsAddAttrFieldActive5 = New Global.System.Data.DataColumn("ProductsAddAttrFieldActive5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddAttrFieldActive5)
            Me.columnProductsAddDescrFieldCaption1 = New Global.System.Data.DataColumn("ProductsAddDescrFieldCaption1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddDescrFieldCaption1)
            Me.columnProductsAddDescrFieldCaption2 = New Global.System.Data.DataColumn("ProductsAddDescrFieldCaption2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddDescrFieldCaption2)
            Me.columnProductsAddDescrFieldCaption3 = New Global.System.Data.DataColumn("ProductsAddDescrFieldCaption3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddDescrFieldCaption3)
            Me.columnProductsAddDescrFieldCaption4 = New Global.System.Data.DataColumn("ProductsAddDescrFieldCaption4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddDescrFieldCaption4)
            Me.columnProductsAddDescrFieldCaption5 = New Global.System.Data.DataColumn("ProductsAddDescrFieldCaption5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddDescrFieldCaption5)
            Me.columnProductsAddDescrFieldCaption6 = New Global.System.Data.DataColumn("ProductsAddDescrFieldCaption6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddDescrFieldCaption6)
            Me.columnProductsAddDescrFieldCaption7 = New Global.System.Data.DataColumn("ProductsAddDescrFieldCaption7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddDescrFieldCaption7)
            Me.columnProductsAddDescrFieldCaption8 = New Global.System.Data.DataColumn("ProductsAddDescrFieldCaption8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddDescrFieldCaption8)
            Me.columnProductsAddDescrFieldCaption9 = New Global.System.Data.DataColumn("ProductsAddDescrFieldCaption9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddDescrFieldCaption9)
            Me.columnProductsAddDescrFieldCaption10 = New Global.System.Data.DataColumn("ProductsAddDescrFieldCaption10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddDescrFieldCaption10)
            Me.columnProductsAddDescrFieldName1 = New Global.System.Data.DataColumn("ProductsAddDescrFieldName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddDescrFieldName1)
            Me.columnProductsAddDescrFieldName2 = New Global.System.Data.DataColumn("ProductsAddDescrFieldName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddDescrFieldName2)
            Me.columnProductsAddDescrFieldName3 = New Global.System.Data.DataColumn("ProductsAddDescrFieldName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddDescrFieldName3)
            Me.columnProductsAddDescrFieldName4 = New Global.System.Data.DataColumn("ProductsAddDescrFieldName4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddDescrFieldName4)
            Me.columnProductsAddDescrFieldName5 = New Global.System.Data.DataColumn("ProductsAddDescrFieldName5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddDescrFieldName5)
            Me.columnProductsAddDescrFieldName6 = New Global.System.Data.DataColumn("ProductsAddDescrFieldName6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddDescrFieldName6)
            Me.columnProductsAddDescrFieldName7 = New Global.System.Data.DataColumn("ProductsAddDescrFieldName7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddDescrFieldName7)
            Me.columnProductsAddDescrFieldName8 = New Global.System.Data.DataColumn("ProductsAddDescrFieldName8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddDescrFieldName8)
            Me.columnProductsAddDescrFieldName9 = New Global.System.Data.DataColumn("ProductsAddDescrFieldName9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddDescrFieldName9)
            Me.columnProductsAddDescrFieldName10 = New Global.System.Data.DataColumn("ProductsAddDescrFieldName10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddDescrFieldName10)
            Me.columnProductsAddDescrFieldActive1 = New Global.System.Data.DataColumn("ProductsAddDescrFieldActive1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddDescrFieldActive1)
            Me.columnProductsAddDescrFieldActive2 = New Global.System.Data.DataColumn("ProductsAddDescrFieldActive2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddDescrFieldActive2)
            Me.columnProductsAddDescrFieldActive3 = New Global.System.Data.DataColumn("ProductsAddDescrFieldActive3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddDescrFieldActive3)
            Me.columnProductsAddDescrFieldActive4 = New Global.System.Data.DataColumn("ProductsAddDescrFieldActive4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddDescrFieldActive4)
            Me.columnProductsAddDescrFieldActive5 = New Global.System.Data.DataColumn("ProductsAddDescrFieldActive5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddDescrFieldActive5)
            Me.columnProductsAddDescrFieldActive6 = New Global.System.Data.DataColumn("ProductsAddDescrFieldActive6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddDescrFieldActive6)
            Me.columnProductsAddDescrFieldActive7 = New Global.System.Data.DataColumn("ProductsAddDescrFieldActive7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddDescrFieldActive7)
            Me.columnProductsAddDescrFieldActive8 = New Global.System.Data.DataColumn("ProductsAddDescrFieldActive8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddDescrFieldActive8)
            Me.columnProductsAddDescrFieldActive9 = New Global.System.Data.DataColumn("ProductsAddDescrFieldActive9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddDescrFieldActive9)
            Me.columnProductsAddDescrFieldActive10 = New Global.System.Data.DataColumn("ProductsAddDescrFieldActive10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductsAddDescrFieldActive10)
            Me.columnTaxInc = New Global.System.Data.DataColumn("TaxInc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxInc)
            Me.columnFTPPassive = New Global.System.Data.DataColumn("FTPPassive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTPPassive)
            Me.columnFTPPort = New Global.System.Data.DataColumn("FTPPort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTPPort)
            Me.columnFTPProxy = New Global.System.Data.DataColumn("FTPProxy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTPProxy)
            Me.columnProfileName = New Global.System.Data.DataColumn("ProfileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfileName)
            Me.columnFTPImagesDir1 = New Global.System.Data.DataColumn("FTPImagesDir1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTPImagesDir1)
            Me.columnAPPLanguage1 = New Global.System.Data.DataColumn("APPLanguage1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPPLanguage1)
            Me.columnConnectionType = New Global.System.Data.DataColumn("ConnectionType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConnectionType)
            Me.columnMySQLPort = New Global.System.Data.DataColumn("MySQLPort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMySQLPort)
        End Sub
        
        Public Function NewMainRow() As MainRow
            Return CType(Me.NewRow,MainRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MainRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MainRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MainRowChanged(Me, New MainRowChangeEvent(CType(e.Row,MainRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MainRowChanging(Me, New MainRowChangeEvent(CType(e.Row,MainRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MainRowDeleted(Me, New MainRowChangeEvent(CType(e.Row,MainRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MainRowDeleting(Me, New MainRowChangeEvent(CType(e.Row,MainRow), e.Action))
        End Sub
        
        Public Sub RemoveMainRow(ByVal row As MainRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class MainRow
        Inherits Global.System.Data.DataRow
        
        Private tableMain As MainDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMain = CType(Me.Table,MainDataTable)
        End Sub
        
        Public Property Test() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.TestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.TestColumn) = value
            End Set
        End Property
        
        Public Property FTPBasedir() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.FTPBasedirColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.FTPBasedirColumn) = value
            End Set
        End Property
        
        Public Property FTPHost() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.FTPHostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.FTPHostColumn) = value
            End Set
        End Property
        
        Public Property FTPUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.FTPUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.FTPUserColumn) = value
            End Set
        End Property
        
        Public Property FTPPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.FTPPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.FTPPasswordColumn) = value
            End Set
        End Property
        
        Public Property FTPCatalogdir() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.FTPCatalogdirColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.FTPCatalogdirColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
