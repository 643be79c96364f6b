Partial Public Class TableTop_form
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        ' The base Form must be built before InitializeComponent adds controls to it.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' This runs only after InitializeComponent, so every control already exists when the
        ' security setting is switched on.
        System.Security.SecurityManager.SecurityEnabled = True
        ' This assigns the RequestMinimum enum value; the constructor never reads it back.
        MySecurityAction.Action = System.Security.Permissions.SecurityAction.RequestMinimum
        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' A false value means the call came from the finalizer, when other managed objects must
        ' not be touched.
        If disposing Then
            ' The components field stays Nothing when the designer added no non-visual components,
            ' so it needs this check.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' This runs for both true and false so the base form can release its own resources.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' These claim and score buttons are Public while the labels are Friend, so code outside this
    ''' assembly can reach only the buttons.
    ''' </summary>
    Public WithEvents CHOW_btn As System.Windows.Forms.Button
    Public WithEvents PUNG_btn As System.Windows.Forms.Button
    Public WithEvents KONG_btn As System.Windows.Forms.Button
    Public WithEvents PAIR_btn As System.Windows.Forms.Button
    Public WithEvents SICWOO_btn As System.Windows.Forms.Button
    Public WithEvents SCORE_btn As System.Windows.Forms.Button
#End Region

End Class
