Partial Class sayim_ayar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets any method with a Handles clause for one of these controls receive its
    ''' events; assigning another control to the field moves those handlers to it, and setting it to
    ''' Nothing detaches them.
    ''' </summary>
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents chkZaman As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents chkbpe As System.Windows.Forms.CheckBox
    Friend WithEvents chksayiyacevir As System.Windows.Forms.CheckBox
    Friend WithEvents txtbarkodUzunluk As System.Windows.Forms.TextBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents txtBarkodBaslangic As System.Windows.Forms.TextBox
    Friend WithEvents txtbarpacmikuz As System.Windows.Forms.TextBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents txtparcalaMikbas As System.Windows.Forms.TextBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents txtTartimOnEk As System.Windows.Forms.TextBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents chkSadeceBarkodAl As System.Windows.Forms.CheckBox
    Friend WithEvents Label20 As System.Windows.Forms.Label

    ''' <summary>
    ''' InitializeComponent is called before anything else, so later code finds the form's setup
    ''' already in place.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The disposing flag is passed straight on, and the base Form disposal releases the window
    ''' handle and, when the flag is True, the child controls.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
End Class
