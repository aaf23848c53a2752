' A DevExpress form whose WithEvents fields hold editors for a customer's own details (names,
' gender radio buttons, birth date, contact fields, password, newsletter flag) and a second set
' for an address (names, gender, company, street through zone), plus two buttons. The constructor
' runs InitializeComponent before anything else, and Dispose releases the shared components
' container before handing off to the base form.
Partial Public Class CustomerDetailsForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents rbFemale As System.Windows.Forms.RadioButton
    Friend WithEvents rbMale As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cbNewsletter As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents tbPassword As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tbFax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tbPhone As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tbEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents pdBirth As DevExpress.XtraEditors.DateEdit
    Friend WithEvents tbLastName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tbFirstname As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtAddCustomer As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents adrCountry As DevExpress.XtraEditors.TextEdit
    Friend WithEvents adrState As DevExpress.XtraEditors.TextEdit
    Friend WithEvents adrCompany As DevExpress.XtraEditors.TextEdit
    Friend WithEvents adrCity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents adrZip As DevExpress.XtraEditors.TextEdit
    Friend WithEvents adrSuburb As DevExpress.XtraEditors.TextEdit
    Friend WithEvents adrStreet As DevExpress.XtraEditors.TextEdit
    Friend WithEvents adrLastName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents adrFirstName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents adrZone As DevExpress.XtraEditors.TextEdit
    Friend WithEvents rbAdrFemale As System.Windows.Forms.RadioButton
    Friend WithEvents rbAdrMale As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Container released in Dispose; it stays Nothing unless something assigns it, which is why
    ''' Dispose checks it first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The WithEvents fields above start as Nothing, so any setup that touches them belongs after
    ''' the InitializeComponent call, not before it.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only release the container when disposing is True; on the finalizer path (False) other
        ' managed objects may already have been collected.
        If disposing Then
            ' Guards against a form whose container was never created, where calling Dispose on
            ' Nothing would throw.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs whatever disposing is, so the base form always gets to release its own controls and
        ' window handle.
        MyBase.Dispose(disposing)
    End Sub

End Class
