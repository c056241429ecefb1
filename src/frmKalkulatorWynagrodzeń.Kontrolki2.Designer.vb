Partial Public Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets methods of this class attach to these controls through Handles clauses.
    ''' Assigning another control to one of these fields detaches those handlers from the old
    ''' control and attaches them to the new one. Setting a field to Nothing leaves the handlers
    ''' attached to no control.
    ''' </summary>
    Friend WithEvents lblOgraniczone2 As System.Windows.Forms.Label
    Friend WithEvents lblOgraniczone3 As System.Windows.Forms.Label
    Friend WithEvents lblSumaSpołecznychPracod As System.Windows.Forms.Label
    Friend WithEvents lblWypadkowe As System.Windows.Forms.Label
    Friend WithEvents lblRentowePracod As System.Windows.Forms.Label
    Friend WithEvents lblEmerytalnePracod As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents btnSprawdź As System.Windows.Forms.Button
    Friend WithEvents chbFundGwarŚwiadPrac As System.Windows.Forms.CheckBox
    Friend WithEvents chbFunduszPracy As System.Windows.Forms.CheckBox
    Friend WithEvents lblSumaFunduszy As System.Windows.Forms.Label
    Friend WithEvents lblFGŚP As System.Windows.Forms.Label
    Friend WithEvents lblFunduszPracy As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents tabOgraniczenie As System.Windows.Forms.TabPage
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' tabSkładniki is the TabControl itself. tabMiesięczne, tabKwartalne, tabRoczne and
    ''' tabOgraniczenie are TabPage fields, so code that reaches for the control container must use
    ''' tabSkładniki.
    ''' </summary>
    Friend WithEvents tabSkładniki As System.Windows.Forms.TabControl
    Friend WithEvents tabMiesięczne As System.Windows.Forms.TabPage
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents tabKwartalne As System.Windows.Forms.TabPage
    Friend WithEvents tabRoczne As System.Windows.Forms.TabPage
End Class
