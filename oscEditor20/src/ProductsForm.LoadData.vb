' LoadData fills the products editor with data from the shop database. It builds a product query
' that can carry up to ten extra products columns and ten extra products_description columns. It
' then sends that query and a matching column count to MainForm.ShowMessages, and
' MainForm.CreateProductList reads the result from XMLRes. Only when MainForm.Datasuccess is true,
' the same query-then-build pairing runs for categories, specials, manufacturers, tax classes, tax
' rates, attributes, options, option values and languages. Each Create call must follow its own
' ShowMessages call, because they share XMLRes. Finally the language lookup is bound, grid columns
' are configured, and the grid and tree are filtered to the current Language.
Imports System.Data
Imports System.Data.OleDb
Imports DevExpress.Utils
Imports CoreLab.MySql
Imports Manco

Partial Public Class ProductsForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns no value; all results go into MainForm's lists, the form's controls and the Language
    ''' field.
    ''' </summary>
    Function LoadData()
        StatusBar1.Caption = "Loading Product Data"
        StatusBar1.Refresh()
        Dim strSQL As String
        Dim strFilter, strFilterTree As String
        Dim i, fields As Integer
        ' The order of these 23 columns fixes their field names in the result, counted from 1 as
        ' f1 to f23. ColumnEditor below counts the same columns from 0, so ColumnEditor index n is
        ' field f(n+1). For example, language_id is the 19th column, which is the [f19] used in
        ' the grid filter.
        strSQL = "Select "
        strSQL = strSQL & TablePrefix & "products_to_categories.categories_id,"
        strSQL = strSQL & TablePrefix & "products_description.products_id,"
        strSQL = strSQL & TablePrefix & "products_description.products_name,"
        strSQL = strSQL & TablePrefix & "products_description.products_url,"
        strSQL = strSQL & TablePrefix & "products_description.products_viewed,"
        strSQL = strSQL & TablePrefix & "products.products_price,"
        strSQL = strSQL & TablePrefix & "products.products_model,"
        strSQL = strSQL & TablePrefix & "products.products_image, "
        strSQL = strSQL & TablePrefix & "products.products_quantity, "
        strSQL = strSQL & TablePrefix & "products.products_date_added, "
        strSQL = strSQL & TablePrefix & "products.products_last_modified, "
        strSQL = strSQL & TablePrefix & "products.products_date_available, "
        strSQL = strSQL & TablePrefix & "products.products_weight, "
        strSQL = strSQL & TablePrefix & "products.products_status, "
        strSQL = strSQL & TablePrefix & "products.products_tax_class_id, "
        strSQL = strSQL & TablePrefix & "products.manufacturers_id, "
        strSQL = strSQL & TablePrefix & "products.products_ordered, "
        strSQL = strSQL & TablePrefix & "products_description.products_description, "
        strSQL = strSQL & TablePrefix & "products_description.language_id, "
        strSQL = strSQL & TablePrefix & "specials.specials_new_products_price, "
        strSQL = strSQL & TablePrefix & "specials.expires_date, "
        strSQL = strSQL & TablePrefix & "specials.status, "
        ' The last base column has no trailing comma, and each extra column adds its own leading
        ' comma, so the list stays valid for any number of extras from zero to twenty.
        strSQL = strSQL & TablePrefix & "specials.specials_id "

        ' The counts are reset before the lists are rebuilt, so a reload does not append names after
        ' those from the last load.
        MainForm.AddFieldsRefCount = 0
        MainForm.AddDescrFieldsRefCount = 0
        ' A slot is used only when it is both active and has a non-empty name. The names are
        ' packed in slot order into AddFieldsRef with no gaps: if only slots 0 and 2 qualify,
        ' AddFieldsRef(0,0) holds name 0, AddFieldsRef(1,0) holds name 2, and the count is 2. The
        ' name is inserted into the SQL exactly as written, so it must be a real column of the
        ' products table.
        If ProductsAddFieldActive(0) = True And ProductsAddFieldName(0) <> "" Then
            strSQL = strSQL & "," & TablePrefix & "products." & ProductsAddFieldName(0) & " "
            AddFieldsRef(AddFieldsRefCount, 0) = ProductsAddFieldName(0)
            AddFieldsRefCount = AddFieldsRefCount + 1
        End If
        If ProductsAddFieldActive(1) = True And ProductsAddFieldName(1) <> "" Then
            strSQL = strSQL & "," & TablePrefix & "products." & ProductsAddFieldName(1) & " "
            AddFieldsRef(AddFieldsRefCount, 0) = ProductsAddFieldName(1)
            AddFieldsRefCount = AddFieldsRefCount + 1
        End If
        If ProductsAddFieldActive(2) = True And ProductsAddFieldName(2) <> "" Then
            strSQL = strSQL & "," & TablePrefix & "products." & ProductsAddFieldName(2) & " "
            AddFieldsRef(AddFieldsRefCount, 0) = ProductsAddFieldName(2)
            AddFieldsRefCount = AddFieldsRefCount + 1
        End If
        If ProductsAddFieldActive(3) = True And ProductsAddFieldName(3) <> "" Then
            strSQL = strSQL & "," & TablePrefix & "products." & ProductsAddFieldName(3) & " "
            AddFieldsRef(AddFieldsRefCount, 0) = ProductsAddFieldName(3)
            AddFieldsRefCount = AddFieldsRefCount + 1
        End If
        If ProductsAddFieldActive(4) = True And ProductsAddFieldName(4) <> "" Then
            strSQL = strSQL & "," & TablePrefix & "products." & ProductsAddFieldName(4) & " "
            AddFieldsRef(AddFieldsRefCount, 0) = ProductsAddFieldName(4)
            AddFieldsRefCount = AddFieldsRefCount + 1
        End If
        If ProductsAddFieldActive(5) = True And ProductsAddFieldName(5) <> "" Then
            strSQL = strSQL & "," & TablePrefix & "products." & ProductsAddFieldName(5) & " "
            AddFieldsRef(AddFieldsRefCount, 0) = ProductsAddFieldName(5)
            AddFieldsRefCount = AddFieldsRefCount + 1
        End If
        If ProductsAddFieldActive(6) = True And ProductsAddFieldName(6) <> "" Then
            strSQL = strSQL & "," & TablePrefix & "products." & ProductsAddFieldName(6) & " "
            AddFieldsRef(AddFieldsRefCount, 0) = ProductsAddFieldName(6)
            AddFieldsRefCount = AddFieldsRefCount + 1
        End If
        If ProductsAddFieldActive(7) = True And ProductsAddFieldName(7) <> "" Then
            strSQL = strSQL & "," & TablePrefix & "products." & ProductsAddFieldName(7) & " "
            AddFieldsRef(AddFieldsRefCount, 0) = ProductsAddFieldName(7)
            AddFieldsRefCount = AddFieldsRefCount + 1
        End If
        If ProductsAddFieldActive(8) = True And ProductsAddFieldName(8) <> "" Then
            strSQL = strSQL & "," & TablePrefix & "products." & ProductsAddFieldName(8) & " "
            AddFieldsRef(AddFieldsRefCount, 0) = ProductsAddFieldName(8)
            AddFieldsRefCount = AddFieldsRefCount + 1
        End If
        If ProductsAddFieldActive(9) = True And ProductsAddFieldName(9) <> "" Then
            strSQL = strSQL & "," & TablePrefix & "products." & ProductsAddFieldName(9) & " "
            AddFieldsRef(AddFieldsRefCount, 0) = ProductsAddFieldName(9)
            AddFieldsRefCount = AddFieldsRefCount + 1
        End If
        ' Description extras are checked the same way and are appended after all the product
        ' extras. Their columns therefore come after the 23 base columns and any product extras.
        If ProductsAddDescrFieldActive(0) = True And ProductsAddDescrFieldName(0) <> "" Then
            strSQL = strSQL & "," & TablePrefix & "products_description." & ProductsAddDescrFieldName(0) & " "
            AddDescrFieldsRef(AddDescrFieldsRefCount, 0) = ProductsAddDescrFieldName(0)
            AddDescrFieldsRefCount = AddDescrFieldsRefCount + 1
        End If
        If ProductsAddDescrFieldActive(1) = True And ProductsAddDescrFieldName(1) <> "" Then
            strSQL = strSQL & "," & TablePrefix & "products_description." & ProductsAddDescrFieldName(1) & " "
            AddDescrFieldsRef(AddDescrFieldsRefCount, 0) = ProductsAddDescrFieldName(1)
            AddDescrFieldsRefCount = AddDescrFieldsRefCount + 1
        End If
        If ProductsAddDescrFieldActive(2) = True And ProductsAddDescrFieldName(2) <> "" Then
            strSQL = strSQL & "," & TablePrefix & "products_description." & ProductsAddDescrFieldName(2) & " "
            AddDescrFieldsRef(AddDescrFieldsRefCount, 0) = ProductsAddDescrFieldName(2)
            AddDescrFieldsRefCount = AddDescrFieldsRefCount + 1
        End If
        If ProductsAddDescrFieldActive(3) = True And ProductsAddDescrFieldName(3) <> "" Then
            strSQL = strSQL & "," & TablePrefix & "products_description." & ProductsAddDescrFieldName(3) & " "
            AddDescrFieldsRef(AddDescrFieldsRefCount, 0) = ProductsAddDescrFieldName(3)
            AddDescrFieldsRefCount = AddDescrFieldsRefCount + 1
        End If
        If ProductsAddDescrFieldActive(4) = True And ProductsAddDescrFieldName(4) <> "" Then
            strSQL = strSQL & "," & TablePrefix & "products_description." & ProductsAddDescrFieldName(4) & " "
            AddDescrFieldsRef(AddDescrFieldsRefCount, 0) = ProductsAddDescrFieldName(4)
            AddDescrFieldsRefCount = AddDescrFieldsRefCount + 1
        End If
        If ProductsAddDescrFieldActive(5) = True And ProductsAddDescrFieldName(5) <> "" Then
            strSQL = strSQL & "," & TablePrefix & "products_description." & ProductsAddDescrFieldName(5) & " "
            AddDescrFieldsRef(AddDescrFieldsRefCount, 0) = ProductsAddDescrFieldName(5)
            AddDescrFieldsRefCount = AddDescrFieldsRefCount + 1
        End If
        If ProductsAddDescrFieldActive(6) = True And ProductsAddDescrFieldName(6) <> "" Then
            strSQL = strSQL & "," & TablePrefix & "products_description." & ProductsAddDescrFieldName(6) & " "
            AddDescrFieldsRef(AddDescrFieldsRefCount, 0) = ProductsAddDescrFieldName(6)
            AddDescrFieldsRefCount = AddDescrFieldsRefCount + 1
        End If
        If ProductsAddDescrFieldActive(7) = True And ProductsAddDescrFieldName(7) <> "" Then
            strSQL = strSQL & "," & TablePrefix & "products_description." & ProductsAddDescrFieldName(7) & " "
            AddDescrFieldsRef(AddDescrFieldsRefCount, 0) = ProductsAddDescrFieldName(7)
            AddDescrFieldsRefCount = AddDescrFieldsRefCount + 1
        End If
        If ProductsAddDescrFieldActive(8) = True And ProductsAddDescrFieldName(8) <> "" Then
            strSQL = strSQL & "," & TablePrefix & "products_description." & ProductsAddDescrFieldName(8) & " "
            AddDescrFieldsRef(AddDescrFieldsRefCount, 0) = ProductsAddDescrFieldName(8)
            AddDescrFieldsRefCount = AddDescrFieldsRefCount + 1
        End If
        If ProductsAddDescrFieldActive(9) = True And ProductsAddDescrFieldName(9) <> "" Then
            strSQL = strSQL & "," & TablePrefix & "products_description." & ProductsAddDescrFieldName(9) & " "
            AddDescrFieldsRef(AddDescrFieldsRefCount, 0) = ProductsAddDescrFieldName(9)
            AddDescrFieldsRefCount = AddDescrFieldsRefCount + 1
        End If
        ' The three tables are joined through the WHERE conditions. specials is left-joined, so a
        ' product with no special still appears, with empty special columns. A product in two
        ' categories, or with descriptions in two languages, gives one row per combination. This
        ' is why the grid is later filtered by language.
        strSQL = strSQL & "from " & TablePrefix & "products_to_categories,"
        strSQL = strSQL & TablePrefix & "products_description, "
        strSQL = strSQL & TablePrefix & "products "
        strSQL = strSQL & "left join " & TablePrefix & "specials on " & TablePrefix & "products.products_id = " & TablePrefix & "specials.products_id "
        strSQL = strSQL & "where "
        strSQL = strSQL & "" & TablePrefix & "products.products_id= " & TablePrefix & "products_to_categories.products_id "
        strSQL = strSQL & "and " & TablePrefix & "products_to_categories.products_id=" & TablePrefix & "products_description.products_id "


        ' The count must match the number of selected columns. For example, with two product
        ' extras and one description extra, fields is 23 + 2 + 1 = 26.
        fields = 23 + AddFieldsRefCount + AddDescrFieldsRefCount
        StatusBar1.Caption = ml_string(788, "Loading Product Data...")
        StatusBar1.Refresh()
        MainForm.ShowMessages(0, strSQL, "Products", fields)
        StatusBar1.Caption = ml_string(789, "Products loaded, fill grid...")
        ' CreateProductList reads XMLRes as filled by the ShowMessages call just above. Reordering
        ' these two calls would pair a list with the wrong result.
        MainForm.CreateProductList(XMLRes, "Products")
        StatusBar1.Caption = ml_string(790, "Loading Product Data Part 2...")
        StatusBar1.Refresh()
        ' Everything up to the Else runs only when MainForm.Datasuccess is true. Otherwise only
        ' the status text changes, and the language filters at the end are still applied.
        If MainForm.Datasuccess = True Then
            StatusBar1.Caption = ml_string(791, "Loading Categories...")
            StatusBar1.Refresh()
            ' Four columns are selected: categories_id as f1, parent_id as f2, categories_name as
            ' f3 and language_id as f4. The tree filter at the end relies on f4.
            strSQL = "Select " & TablePrefix & "categories.categories_id," & TablePrefix & "categories.parent_id," & TablePrefix & "categories_description.categories_name," & TablePrefix & "categories_description.language_id from " & TablePrefix & "categories_description," & TablePrefix & "categories where " & TablePrefix & "categories.categories_id = " & TablePrefix & "categories_description.categories_id"
            MainForm.ShowMessages(0, strSQL, "Categories", 4)
            MainForm.CreateCategoriesList(XMLRes, "Categories")
            StatusBar1.Caption = ml_string(792, "Categories Loaded")
            StatusBar1.Refresh()
            ' Six columns are selected, matching the count of 6 passed below.
            strSQL = "Select  " & TablePrefix & "specials.specials_id," & TablePrefix & "specials.products_id," & TablePrefix & "specials.specials_new_products_price,specials_date_added,expires_date,status from " & TablePrefix & "specials"
            MainForm.ShowMessages(0, strSQL, "Specials", 6)
            MainForm.CreateSpecialsList(XMLRes, "Specials")
            strSQL = "Select  " & TablePrefix & "manufacturers.manufacturers_id," & TablePrefix & "manufacturers.manufacturers_name from " & TablePrefix & "manufacturers"
            MainForm.ShowMessages(0, strSQL, "Manufacturers", 2)
            MainForm.CreateManufacturersList(XMLRes, "Manufacturers")
            StatusBar1.Caption = ml_string(793, "Manufacturers Loaded")
            StatusBar1.Refresh()
            strSQL = "Select  " & TablePrefix & "tax_class.tax_class_id," & TablePrefix & "tax_class.tax_class_title from " & TablePrefix & "tax_class"
            MainForm.ShowMessages(0, strSQL, "Tax", 2)
            MainForm.CreateTaxList(XMLRes, "Tax")
            strSQL = "Select  " & TablePrefix & "tax_rates.tax_rates_id," & TablePrefix & "tax_rates.tax_class_id," & TablePrefix & "tax_rates.tax_rate from " & TablePrefix & "tax_rates"
            MainForm.ShowMessages(0, strSQL, "TaxRates", 3)
            MainForm.CreateTaxRatesList(XMLRes, "TaxRates")
            StatusBar1.Caption = ml_string(794, "Tax Loaded")
            StatusBar1.Refresh()

            ' The six base attribute columns come first. Only two extra attribute slots are
            ' checked here, and they are handled the same way as the product extras.
            strSQL = "Select " & TablePrefix & "products_attributes.products_attributes_id," & TablePrefix & "products_attributes.products_id," & TablePrefix & "products_attributes.options_id," & TablePrefix & "products_attributes.options_values_id," & TablePrefix & "products_attributes.options_values_price," & TablePrefix & "products_attributes.price_prefix"
            ' The count is reset before the slots are checked, so a reload rebuilds
            ' AddAttrFieldsRef from the start.
            MainForm.AddAttrFieldsRefCount = 0
            If ProductsAddAttrFieldActive(0) = True And ProductsAddAttrFieldName(0) <> "" Then
                strSQL = strSQL & "," & TablePrefix & "products_attributes." & ProductsAddAttrFieldName(0) & " "
                AddAttrFieldsRef(AddAttrFieldsRefCount, 0) = ProductsAddAttrFieldName(0)
                AddAttrFieldsRefCount = AddAttrFieldsRefCount + 1
            End If
            If ProductsAddAttrFieldActive(1) = True And ProductsAddAttrFieldName(1) <> "" Then
                strSQL = strSQL & "," & TablePrefix & "products_attributes." & ProductsAddAttrFieldName(1) & " "
                AddAttrFieldsRef(AddAttrFieldsRefCount, 0) = ProductsAddAttrFieldName(1)
                AddAttrFieldsRefCount = AddAttrFieldsRefCount + 1
            End If
            strSQL = strSQL & " from " & TablePrefix & "products_attributes"
            ' For example, with one active extra attribute field, the count is 6 + 1 = 7.
            fields = 6 + AddAttrFieldsRefCount
            MainForm.ShowMessages(0, strSQL, "ProductsAttributes", fields)
            MainForm.CreateProductsAttributesList(XMLRes, "ProductsAttributes")
            StatusBar1.Caption = ml_string(795, "Attributes Loaded")
            StatusBar1.Refresh()
            strSQL = "Select  " & TablePrefix & "products_options.products_options_id," & TablePrefix & "products_options.language_id," & TablePrefix & "products_options.products_options_name from " & TablePrefix & "products_options"
            MainForm.ShowMessages(0, strSQL, "ProductsOptions", 3)
            MainForm.CreateProductsOptionsList(XMLRes, "ProductsOptions")
            strSQL = "Select  " & TablePrefix & "products_options_values.products_options_values_id," & TablePrefix & "products_options_values.language_id," & TablePrefix & "products_options_values.products_options_values_name from " & TablePrefix & "products_options_values"
            MainForm.ShowMessages(0, strSQL, "ProductsOptionsValues", 3)
            MainForm.CreateProductsOptionsValuesList(XMLRes, "ProductsOptionsValues")
            ' languages_id becomes f1 and name becomes f2. These are the ValueMember and
            ' DisplayMember of the language lookup below.
            strSQL = "Select  " & TablePrefix & "languages.languages_id," & TablePrefix & "languages.name from " & TablePrefix & "languages"
            MainForm.ShowMessages(0, strSQL, "Languages", 2)
            MainForm.CreateLanguagesList(XMLRes, "Languages")
            StatusBar1.Caption = ml_string(796, "Languages Loaded")
            StatusBar1.Refresh()
            StatusBar1.Caption = ml_string(797, "Finished Loading Data")
            StatusBar1.Refresh()

            ' MainForm.Init is set to 1 while the lookup is bound and given its saved value, and
            ' is set back to 0 once both Try blocks have finished, whether or not they failed.
            MainForm.Init = 1
            Try
                luLanguages.Properties.DataSource = MainForm.ds.Tables("Languages")
                luLanguages.Properties.ValueMember = "f1"
                luLanguages.Properties.DisplayMember = "f2"
                Try
                    ' If the saved language cannot be read, the failure is ignored. Language keeps
                    ' whatever value it had before, and the guard further down raises it to at
                    ' least 1.
                    Dim setting1 As New AppSettings(AppSettings.Config.PrivateFile)
                    frmProductsGrid.luLanguages.EditValue = setting1.GetSetting("Language")
                    Language = setting1.GetSetting("Language")
                Catch ex As Exception

                End Try
            Catch ex As Exception
                MessageBox.Show("Language Pulldown Error: " + ex.Message)
            End Try
            MainForm.Init = 0
            Try
                ' PopulateColumns creates one column per field of the Languages table. The loop
                ' then removes every column except f2, so only the name is shown. The loop runs
                ' backwards so that removing a column does not shift the columns still to be
                ' checked. For example, with f1 and f2, i=1 keeps f2 and i=0 removes f1.
                luLanguages.Properties.PopulateColumns()
                For i = luLanguages.Properties.Columns.Count - 1 To 0 Step -1
                    If luLanguages.Properties.Columns.Item(i).FieldName <> "f2" Then
                        luLanguages.Properties.Columns.Remove(luLanguages.Properties.Columns.Item(i))
                    End If
                Next
            Catch ex As Exception
                MessageBox.Show("Language Pulldown Error2 : " + ex.Message)
            End Try
            Try
                ' This step is kept in its own Try, so a missing f2 column is reported separately
                ' from the errors above.
                luLanguages.Properties.Columns.Item("f2").Caption = "Language"
            Catch ex As Exception
                MessageBox.Show("Language Pulldown Error3 : " + ex.Message)
            End Try
            ' A language id below 1 is raised to 1. For example, a stored "0" becomes 1 before the
            ' column setup and the filters.
            If CDbl(Language) < 1 Then
                Language = 1
            End If
            ' The first argument is the zero-based position in the product query. Columns passed
            ' -1 with width 0 here are the ones not given a display setting. Category, #, Name,
            ' Model, Price, Quantity and Ordered get the values 1 to 6 and explicit widths.
            ColumnEditor(0, ResMgr.getstring("Category"), 1, 40)
            ColumnEditor(1, "#", 1, 40)
            ColumnEditor(2, ResMgr.getstring("Name"), 2, 250)
            ColumnEditor(3, ResMgr.getstring("URL"), -1, 0)
            ColumnEditor(4, ResMgr.getstring("Viewed"), -1, 0)
            ColumnEditor(5, ResMgr.getstring("Price"), 4, 100)
            ColumnEditor(6, ResMgr.getstring("Model"), 3, 100)
            ColumnEditor(7, ResMgr.getstring("Image"), -1, 0)
            ColumnEditor(8, ResMgr.getstring("Quantity"), 5, 100)
            ColumnEditor(9, ResMgr.getstring("Date added"), -1, 0)
            ColumnEditor(10, ResMgr.getstring("Date modified"), -1, 0)
            ColumnEditor(11, ResMgr.getstring("Date available"), -1, 0)
            ColumnEditor(12, ResMgr.getstring("Weight"), -1, 0)
            ColumnEditor(13, ResMgr.getstring("Status"), -1, 0)
            ColumnEditor(14, ResMgr.getstring("Tax"), -1, 0)
            ColumnEditor(15, ResMgr.getstring("Manufacturer"), -1, 0)
            ColumnEditor(16, ResMgr.getstring("Ordered"), 6, 100)
            ColumnEditor(17, ResMgr.getstring("Description"), -1, 0)
            ColumnEditor(18, ResMgr.getstring("Language"), -1, 0)
            ColumnEditor(19, ResMgr.getstring("Special Price"), -1, 0)
            ColumnEditor(20, ResMgr.getstring("Special Expires"), -1, 0)
            ColumnEditor(21, ResMgr.getstring("Special Status"), -1, 0)
            ColumnEditor(22, ResMgr.getstring("SpecialID"), -1, 0)
            ' Only the first extra product field gets a column setup. It sits at index 23, right
            ' after the base columns, because slot 0 is placed first whenever it qualifies.
            If ProductsAddFieldActive(0) = True And ProductsAddFieldName(0) <> "" Then
                ColumnEditor(23, ProductsAddFieldCaption(0), 7, 0)
            End If

            ' CalculateNetPrice runs only when TaxInc is true, and only after the products and tax
            ' data have been loaded above.
            If TaxInc = True Then CalculateNetPrice()

            Try
                ' If the grid form's language lookup has no selection, the first language is
                ' selected. Any error here is ignored.
                If frmProductsGrid.luLanguages.ItemIndex < 0 Then frmProductsGrid.luLanguages.ItemIndex = 0
            Catch ex As Exception

            End Try


            ' Adding a product is enabled only after a successful load, when the lookup lists it
            ' depends on have been built.
            BarButtonItemAddProduct.Enabled = True
        Else
            StatusBar1.Caption = ml_string(798, "Products not loaded, check internet connection")
        End If
        ' The cursor is reset on both the success path and the failure path.
        Cursor.Current = Cursors.Default
        ' This repeats the guard for the failure path, where the check inside the If block was
        ' never reached.
        If CDbl(Language) < 1 Then
            Language = 1
        End If
        ' The grid keeps only rows whose language_id, field f19, equals Language. For example,
        ' Language 2 gives the filter [f19]='2'.
        strFilter = "[f19]='" & Language & "'"
        SetFilterString(strFilter)

        ' The category tree is filtered the same way on the categories query's language_id, which
        ' is field f4.
        strFilterTree = "[f4] = '" & Language & "'"
        SetFilterStringTree(strFilterTree)

    End Function

End Class
