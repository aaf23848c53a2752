Partial Class ProductsForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents DockPanelImage As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanelProducts As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanelDetails As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItemPreview As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemEditHTML As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemLanguages As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemAttributes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemImport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btAddProduct As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BarButtonItemLoadData As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemAddProduct As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemPrint1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemPrint2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemSaveProductList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemLoadProductList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btLoad As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ProductsMenuBar As DevExpress.XtraBars.Bar
    Friend WithEvents DefaultToolTipController1 As DevExpress.Utils.DefaultToolTipController
End Class
