Option Strict Off
Option Explicit On

Partial Public Class oscSettings
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MainRow
        Inherits Global.System.Data.DataRow
        
        Public Property ProductsAddDescrFieldActive1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddDescrFieldActive1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddDescrFieldActive1Column) = value
            End Set
        End Property
        
        Public Property ProductsAddDescrFieldActive2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddDescrFieldActive2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddDescrFieldActive2Column) = value
            End Set
        End Property
        
        Public Property ProductsAddDescrFieldActive3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddDescrFieldActive3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddDescrFieldActive3Column) = value
            End Set
        End Property
        
        Public Property ProductsAddDescrFieldActive4() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddDescrFieldActive4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddDescrFieldActive4Column) = value
            End Set
        End Property
        
        Public Property ProductsAddDescrFieldActive5() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddDescrFieldActive5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddDescrFieldActive5Column) = value
            End Set
        End Property
        
        Public Property ProductsAddDescrFieldActive6() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddDescrFieldActive6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddDescrFieldActive6Column) = value
            End Set
        End Property
        
        Public Property ProductsAddDescrFieldActive7() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddDescrFieldActive7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddDescrFieldActive7Column) = value
            End Set
        End Property
        
        Public Property ProductsAddDescrFieldActive8() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddDescrFieldActive8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddDescrFieldActive8Column) = value
            End Set
        End Property
        
        Public Property ProductsAddDescrFieldActive9() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddDescrFieldActive9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddDescrFieldActive9Column) = value
            End Set
        End Property
        
        Public Property ProductsAddDescrFieldActive10() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProductsAddDescrFieldActive10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProductsAddDescrFieldActive10Column) = value
            End Set
        End Property
        
        Public Property TaxInc() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.TaxIncColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.TaxIncColumn) = value
            End Set
        End Property
        
        Public Property FTPPassive() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.FTPPassiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.FTPPassiveColumn) = value
            End Set
        End Property
        
        Public Property FTPPort() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.FTPPortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.FTPPortColumn) = value
            End Set
        End Property
        
        Public Property FTPProxy() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.FTPProxyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.FTPProxyColumn) = value
            End Set
        End Property
        
        Public Property ProfileName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ProfileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ProfileNameColumn) = value
            End Set
        End Property
        
        Public Property FTPImagesDir1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.FTPImagesDir1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.FTPImagesDir1Column) = value
            End Set
        End Property
        
        Public Property APPLanguage1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.APPLanguage1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.APPLanguage1Column) = value
            End Set
        End Property
        
        Public Property ConnectionType() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.ConnectionTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.ConnectionTypeColumn) = value
            End Set
        End Property
        
        Public Property MySQLPort() As String
            Get
                Try 
                    Return CType(Me(Me.tableMain.MySQLPortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert kann nicht ermittelt werden, da er DBNull ist.", e)
                End Try
            End Get
            Set
                Me(Me.tableMain.MySQLPortColumn) = value
            End Set
        End Property
        
        Public Function IsTestNull() As Boolean
            Return Me.IsNull(Me.tableMain.TestColumn)
        End Function
        
        Public Sub SetTestNull()
            Me(Me.tableMain.TestColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFTPBasedirNull() As Boolean
            Return Me.IsNull(Me.tableMain.FTPBasedirColumn)
        End Function
        
        Public Sub SetFTPBasedirNull()
            Me(Me.tableMain.FTPBasedirColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFTPHostNull() As Boolean
            Return Me.IsNull(Me.tableMain.FTPHostColumn)
        End Function
        
        Public Sub SetFTPHostNull()
            Me(Me.tableMain.FTPHostColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFTPUserNull() As Boolean
            Return Me.IsNull(Me.tableMain.FTPUserColumn)
        End Function
        
        Public Sub SetFTPUserNull()
            Me(Me.tableMain.FTPUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFTPPasswordNull() As Boolean
            Return Me.IsNull(Me.tableMain.FTPPasswordColumn)
        End Function
        
        Public Sub SetFTPPasswordNull()
            Me(Me.tableMain.FTPPasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFTPCatalogdirNull() As Boolean
            Return Me.IsNull(Me.tableMain.FTPCatalogdirColumn)
        End Function
        
        Public Sub SetFTPCatalogdirNull()
            Me(Me.tableMain.FTPCatalogdirColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsImagesFolderNull() As Boolean
            Return Me.IsNull(Me.tableMain.ImagesFolderColumn)
        End Function
        
        Public Sub SetImagesFolderNull()
            Me(Me.tableMain.ImagesFolderColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMySQLHostNull() As Boolean
            Return Me.IsNull(Me.tableMain.MySQLHostColumn)
        End Function
        
        Public Sub SetMySQLHostNull()
            Me(Me.tableMain.MySQLHostColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMySQLDatabaseNull() As Boolean
            Return Me.IsNull(Me.tableMain.MySQLDatabaseColumn)
        End Function
        
        Public Sub SetMySQLDatabaseNull()
            Me(Me.tableMain.MySQLDatabaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMySQLServerNull() As Boolean
            Return Me.IsNull(Me.tableMain.MySQLServerColumn)
        End Function
        
        Public Sub SetMySQLServerNull()
            Me(Me.tableMain.MySQLServerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMySQLUserNull() As Boolean
            Return Me.IsNull(Me.tableMain.MySQLUserColumn)
        End Function
        
        Public Sub SetMySQLUserNull()
            Me(Me.tableMain.MySQLUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsMySQLPasswordNull() As Boolean
            Return Me.IsNull(Me.tableMain.MySQLPasswordColumn)
        End Function
        
        Public Sub SetMySQLPasswordNull()
            Me(Me.tableMain.MySQLPasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTablePrefixNull() As Boolean
            Return Me.IsNull(Me.tableMain.TablePrefixColumn)
        End Function
        
        Public Sub SetTablePrefixNull()
            Me(Me.tableMain.TablePrefixColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsphpPasswordNull() As Boolean
            Return Me.IsNull(Me.tableMain.phpPasswordColumn)
        End Function
        
        Public Sub SetphpPasswordNull()
            Me(Me.tableMain.phpPasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsphpURLNull() As Boolean
            Return Me.IsNull(Me.tableMain.phpURLColumn)
        End Function
        
        Public Sub SetphpURLNull()
            Me(Me.tableMain.phpURLColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsURLCatalogNull() As Boolean
            Return Me.IsNull(Me.tableMain.URLCatalogColumn)
        End Function
        
        Public Sub SetURLCatalogNull()
            Me(Me.tableMain.URLCatalogColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsURLcssNull() As Boolean
            Return Me.IsNull(Me.tableMain.URLcssColumn)
        End Function
        
        Public Sub SetURLcssNull()
            Me(Me.tableMain.URLcssColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsURLWebsiteNull() As Boolean
            Return Me.IsNull(Me.tableMain.URLWebsiteColumn)
        End Function
        
        Public Sub SetURLWebsiteNull()
            Me(Me.tableMain.URLWebsiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldCaption1Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldCaption1Column)
        End Function
        
        Public Sub SetProductsAddFieldCaption1Null()
            Me(Me.tableMain.ProductsAddFieldCaption1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldCaption2Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldCaption2Column)
        End Function
        
        Public Sub SetProductsAddFieldCaption2Null()
            Me(Me.tableMain.ProductsAddFieldCaption2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldCaption3Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldCaption3Column)
        End Function
        
        Public Sub SetProductsAddFieldCaption3Null()
            Me(Me.tableMain.ProductsAddFieldCaption3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldCaption4Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldCaption4Column)
        End Function
        
        Public Sub SetProductsAddFieldCaption4Null()
            Me(Me.tableMain.ProductsAddFieldCaption4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldCaption5Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldCaption5Column)
        End Function
        
        Public Sub SetProductsAddFieldCaption5Null()
            Me(Me.tableMain.ProductsAddFieldCaption5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldCaption6Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldCaption6Column)
        End Function
        
        Public Sub SetProductsAddFieldCaption6Null()
            Me(Me.tableMain.ProductsAddFieldCaption6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldCaption7Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldCaption7Column)
        End Function
        
        Public Sub SetProductsAddFieldCaption7Null()
            Me(Me.tableMain.ProductsAddFieldCaption7Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldCaption8Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldCaption8Column)
        End Function
        
        Public Sub SetProductsAddFieldCaption8Null()
            Me(Me.tableMain.ProductsAddFieldCaption8Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldCaption9Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldCaption9Column)
        End Function
        
        Public Sub SetProductsAddFieldCaption9Null()
            Me(Me.tableMain.ProductsAddFieldCaption9Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldCaption10Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldCaption10Column)
        End Function
        
        Public Sub SetProductsAddFieldCaption10Null()
            Me(Me.tableMain.ProductsAddFieldCaption10Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldCaption11Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldCaption11Column)
        End Function
        
        Public Sub SetProductsAddFieldCaption11Null()
            Me(Me.tableMain.ProductsAddFieldCaption11Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldCaption12Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldCaption12Column)
        End Function
        
        Public Sub SetProductsAddFieldCaption12Null()
            Me(Me.tableMain.ProductsAddFieldCaption12Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldCaption13Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldCaption13Column)
        End Function
        
        Public Sub SetProductsAddFieldCaption13Null()
            Me(Me.tableMain.ProductsAddFieldCaption13Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldCaption14Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldCaption14Column)
        End Function
        
        Public Sub SetProductsAddFieldCaption14Null()
            Me(Me.tableMain.ProductsAddFieldCaption14Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldCaption15Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldCaption15Column)
        End Function
        
        Public Sub SetProductsAddFieldCaption15Null()
            Me(Me.tableMain.ProductsAddFieldCaption15Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldName1Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldName1Column)
        End Function
        
        Public Sub SetProductsAddFieldName1Null()
            Me(Me.tableMain.ProductsAddFieldName1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldName2Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldName2Column)
        End Function
        
        Public Sub SetProductsAddFieldName2Null()
            Me(Me.tableMain.ProductsAddFieldName2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldName3Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldName3Column)
        End Function
        
        Public Sub SetProductsAddFieldName3Null()
            Me(Me.tableMain.ProductsAddFieldName3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldName4Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldName4Column)
        End Function
        
        Public Sub SetProductsAddFieldName4Null()
            Me(Me.tableMain.ProductsAddFieldName4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldName5Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldName5Column)
        End Function
        
        Public Sub SetProductsAddFieldName5Null()
            Me(Me.tableMain.ProductsAddFieldName5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldName6Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldName6Column)
        End Function
        
        Public Sub SetProductsAddFieldName6Null()
            Me(Me.tableMain.ProductsAddFieldName6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldName7Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldName7Column)
        End Function
        
        Public Sub SetProductsAddFieldName7Null()
            Me(Me.tableMain.ProductsAddFieldName7Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldName8Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldName8Column)
        End Function
        
        Public Sub SetProductsAddFieldName8Null()
            Me(Me.tableMain.ProductsAddFieldName8Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldName9Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldName9Column)
        End Function
        
        Public Sub SetProductsAddFieldName9Null()
            Me(Me.tableMain.ProductsAddFieldName9Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldName10Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldName10Column)
        End Function
        
        Public Sub SetProductsAddFieldName10Null()
            Me(Me.tableMain.ProductsAddFieldName10Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldName11Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldName11Column)
        End Function
        
        Public Sub SetProductsAddFieldName11Null()
            Me(Me.tableMain.ProductsAddFieldName11Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldName12Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldName12Column)
        End Function
        
        Public Sub SetProductsAddFieldName12Null()
            Me(Me.tableMain.ProductsAddFieldName12Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldName13Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldName13Column)
        End Function
        
        Public Sub SetProductsAddFieldName13Null()
            Me(Me.tableMain.ProductsAddFieldName13Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldName14Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldName14Column)
        End Function
        
        Public Sub SetProductsAddFieldName14Null()
            Me(Me.tableMain.ProductsAddFieldName14Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldName15Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldName15Column)
        End Function
        
        Public Sub SetProductsAddFieldName15Null()
            Me(Me.tableMain.ProductsAddFieldName15Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldActive1Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldActive1Column)
        End Function
        
        Public Sub SetProductsAddFieldActive1Null()
            Me(Me.tableMain.ProductsAddFieldActive1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldActive2Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldActive2Column)
        End Function
        
        Public Sub SetProductsAddFieldActive2Null()
            Me(Me.tableMain.ProductsAddFieldActive2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldActive3Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldActive3Column)
        End Function
        
        Public Sub SetProductsAddFieldActive3Null()
            Me(Me.tableMain.ProductsAddFieldActive3Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldActive4Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldActive4Column)
        End Function
        
        Public Sub SetProductsAddFieldActive4Null()
            Me(Me.tableMain.ProductsAddFieldActive4Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldActive5Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldActive5Column)
        End Function
        
        Public Sub SetProductsAddFieldActive5Null()
            Me(Me.tableMain.ProductsAddFieldActive5Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldActive6Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldActive6Column)
        End Function
        
        Public Sub SetProductsAddFieldActive6Null()
            Me(Me.tableMain.ProductsAddFieldActive6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldActive7Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldActive7Column)
        End Function
        
        Public Sub SetProductsAddFieldActive7Null()
            Me(Me.tableMain.ProductsAddFieldActive7Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldActive8Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldActive8Column)
        End Function
        
        Public Sub SetProductsAddFieldActive8Null()
            Me(Me.tableMain.ProductsAddFieldActive8Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsProductsAddFieldActive9Null() As Boolean
            Return Me.IsNull(Me.tableMain.ProductsAddFieldActive9Column)
        End Function
        
    End Class
    
End Class
