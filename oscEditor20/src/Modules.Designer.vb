Partial Class Modules
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents tbModules As System.Windows.Forms.TabControl
    Friend WithEvents tbProducts As System.Windows.Forms.TabPage
    Friend WithEvents tbProductsDescription As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbfieldname1 As System.Windows.Forms.TextBox
    Friend WithEvents tbfieldcaption1 As System.Windows.Forms.TextBox
    Friend WithEvents cbfieldactive1 As System.Windows.Forms.CheckBox
    Friend WithEvents cbfieldactive2 As System.Windows.Forms.CheckBox
    Friend WithEvents tbfieldcaption2 As System.Windows.Forms.TextBox
    Friend WithEvents tbfieldcaption3 As System.Windows.Forms.TextBox
    Friend WithEvents tbfieldcaption4 As System.Windows.Forms.TextBox
    Friend WithEvents cbfieldactive5 As System.Windows.Forms.CheckBox
    Friend WithEvents cbfieldactive4 As System.Windows.Forms.CheckBox
    Friend WithEvents cbfieldactive3 As System.Windows.Forms.CheckBox
    Friend WithEvents tbfieldname2 As System.Windows.Forms.TextBox
    Friend WithEvents tbfieldname3 As System.Windows.Forms.TextBox
    Friend WithEvents tbfieldname4 As System.Windows.Forms.TextBox
    Friend WithEvents tbfieldname5 As System.Windows.Forms.TextBox
    Friend WithEvents tbfieldcaption5 As System.Windows.Forms.TextBox
    Friend WithEvents tbAttributes As System.Windows.Forms.TabPage
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cbAttrFieldActive2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbAttrFieldActive1 As System.Windows.Forms.CheckBox
    Friend WithEvents tbAttrFieldName1 As System.Windows.Forms.TextBox
    Friend WithEvents tbAttrFieldName2 As System.Windows.Forms.TextBox
    Friend WithEvents tbAttrFieldCaption1 As System.Windows.Forms.TextBox
    Friend WithEvents tbAttrFieldCaption2 As System.Windows.Forms.TextBox
    Friend WithEvents btSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btCancel2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btQueryProducts As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cbDescrFieldActive1 As System.Windows.Forms.CheckBox
    Friend WithEvents tbDescrFieldCaption10 As System.Windows.Forms.TextBox
    Friend WithEvents cbDescrFieldActive10 As System.Windows.Forms.CheckBox
    Friend WithEvents tbDescrFieldName10 As System.Windows.Forms.TextBox
    Friend WithEvents tbDescrFieldName9 As System.Windows.Forms.TextBox
    Friend WithEvents tbDescrFieldCaption9 As System.Windows.Forms.TextBox
    Friend WithEvents cbDescrFieldActive5 As System.Windows.Forms.CheckBox
    Friend WithEvents tbDescrFieldName8 As System.Windows.Forms.TextBox
    Friend WithEvents tbDescrFieldCaption8 As System.Windows.Forms.TextBox
    Friend WithEvents tbDescrFieldName7 As System.Windows.Forms.TextBox
    Friend WithEvents tbDescrFieldCaption7 As System.Windows.Forms.TextBox
    Friend WithEvents tbDescrFieldName6 As System.Windows.Forms.TextBox
    Friend WithEvents tbDescrFieldCaption6 As System.Windows.Forms.TextBox
    Friend WithEvents cbDescrFieldActive9 As System.Windows.Forms.CheckBox
    Friend WithEvents cbDescrFieldActive8 As System.Windows.Forms.CheckBox
    Friend WithEvents cbDescrFieldActive7 As System.Windows.Forms.CheckBox
    Friend WithEvents cbDescrFieldActive6 As System.Windows.Forms.CheckBox
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cbfieldactive10 As System.Windows.Forms.CheckBox
    Friend WithEvents tbfieldname10 As System.Windows.Forms.TextBox
    Friend WithEvents tbfieldcaption10 As System.Windows.Forms.TextBox
    Friend WithEvents cbfieldactive9 As System.Windows.Forms.CheckBox
    Friend WithEvents cbDescrFieldActive4 As System.Windows.Forms.CheckBox
    Friend WithEvents tbfieldname9 As System.Windows.Forms.TextBox
    Friend WithEvents tbfieldcaption9 As System.Windows.Forms.TextBox
    Friend WithEvents cbfieldactive8 As System.Windows.Forms.CheckBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents tbfieldname8 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents tbfieldcaption8 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cbfieldactive7 As System.Windows.Forms.CheckBox
    Friend WithEvents tbfieldname7 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents tbfieldcaption7 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cbfieldactive6 As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents tbfieldname6 As System.Windows.Forms.TextBox
    Friend WithEvents tbfieldcaption6 As System.Windows.Forms.TextBox
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tbDescrFieldCaption5 As System.Windows.Forms.TextBox
    Friend WithEvents tbDescrFieldCaption4 As System.Windows.Forms.TextBox
    Friend WithEvents tbDescrFieldCaption3 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tbDescrFieldCaption2 As System.Windows.Forms.TextBox
    Friend WithEvents tbDescrFieldCaption1 As System.Windows.Forms.TextBox
    Friend WithEvents tbDescrFieldName5 As System.Windows.Forms.TextBox
    Friend WithEvents tbDescrFieldName4 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tbDescrFieldName3 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbDescrFieldName2 As System.Windows.Forms.TextBox
    Friend WithEvents tbDescrFieldName1 As System.Windows.Forms.TextBox
    Friend WithEvents cbDescrFieldActive3 As System.Windows.Forms.CheckBox
    Friend WithEvents cbDescrFieldActive2 As System.Windows.Forms.CheckBox
End Class
