''' <summary>
''' Points MainForm's shared settings at the sample shop started by scripts/services.sh (values from scripts/env.sh),
''' as MainForm.LoadSettings would after the licence check: tests begin behind it.
''' </summary>
Public Module Shop
    Public Function Env(name As String, fallback As String) As String
        Dim v = Environment.GetEnvironmentVariable(name)
        Return If(String.IsNullOrEmpty(v), fallback, v)
    End Function

    Public Sub Use(connectionType As String)
        MainForm.ConnectionType = connectionType
        MainForm.host = Env("OSC_DB_HOST", "127.0.0.1")
        MainForm.mySQLPort = CInt(Env("OSC_DB_PORT", "3306"))
        MainForm.db = Env("OSC_DB_NAME", "shop")
        MainForm.user = Env("OSC_DB_USER", "shop")
        MainForm.pass = Env("OSC_DB_PASS", "shoppass")
        MainForm.TablePrefix = ""
        MainForm.url = Env("OSC_BRIDGE_URL", "http://127.0.0.1:8088/catalog/phpbridge.php")
        MainForm.phpPassword = Env("OSC_BRIDGE_PASS", "bridgepass")
        MainForm.FTPHost = Env("OSC_FTP_HOST", "127.0.0.1") & ":" & Env("OSC_FTP_PORT", "2121")
        MainForm.FTPUser = Env("OSC_FTP_USER", "ftpuser")
        MainForm.FTPPassword = Env("OSC_FTP_PASS", "ftppass")
        MainForm.FTPBasedir = "/"
        MainForm.FTPCatalogdir = Env("OSC_FTP_CATALOG_DIR", "/catalog")
        MainForm.FTPImages = Env("OSC_FTP_IMAGES_DIR", "/catalog/images")
        MainForm.URLWebsite = Env("OSC_WEB_URL", "http://127.0.0.1:8088")
        MainForm.URLCatalog = Env("OSC_CATALOG_URL", "http://127.0.0.1:8088/catalog")
        MainForm.imagepath = Env("OSC_IMAGES_URL", "http://127.0.0.1:8088/catalog/images/")
        MainForm.Language = "1"
    End Sub

    ''' <summary>Runs a query straight on the shop database (not through the program) and gives the first value; values bind to @p0, @p1, ...</summary>
    Public Function Scalar(sql As String, ParamArray values() As Object) As Object
        Using c As New MySqlConnector.MySqlConnection(String.Format("Server={0};Port={1};Database={2};User ID={3};Password={4}",
                Env("OSC_DB_HOST", "127.0.0.1"), Env("OSC_DB_PORT", "3306"), Env("OSC_DB_NAME", "shop"), Env("OSC_DB_USER", "shop"), Env("OSC_DB_PASS", "shoppass")))
            c.Open()
            Using cmd As New MySqlConnector.MySqlCommand(sql, c)
                For i = 0 To values.Length - 1 : cmd.Parameters.AddWithValue("@p" & i, values(i)) : Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function
End Module
