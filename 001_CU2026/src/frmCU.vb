' Declares part of a DevExpress ribbon-styled form as a partial class, so these declarations merge
' with any other Partial Class frmCU blocks in the same assembly into one type. The fields hold
' the form's text editors, check editors, labels and group containers, and each stays Nothing
' until some code assigns a control to it. Every field is WithEvents, so a Handles clause anywhere
' in the class can bind handlers to it, and VB moves those handlers to the new object whenever the
' field is reassigned. Friend access lets other code in the same assembly read or replace these
' controls directly.
Partial Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' This run of text editors starts with 001808 and then counts down from 001813. None of the
    ''' fields has an initializer, so changing the order of these declarations does not change
    ''' behaviour.
    ''' </summary>
    Friend WithEvents txtDF001808 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDF001813 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDF001812 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDF001811 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDF001810 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDF001809 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDF001807 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDF001806 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDF001805 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDF001804 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDF001803 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDF001802 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDF001801 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' These are plain WinForms labels, not DevExpress controls. Their numbering runs in its own
    ''' sequence, separate from the editor names, so the names alone cannot tell which label sits
    ''' beside which editor.
    ''' </summary>
    Friend WithEvents Label478 As System.Windows.Forms.Label
    Friend WithEvents Label479 As System.Windows.Forms.Label
    Friend WithEvents Label480 As System.Windows.Forms.Label
    Friend WithEvents Label481 As System.Windows.Forms.Label
    Friend WithEvents Label482 As System.Windows.Forms.Label
    Friend WithEvents Label483 As System.Windows.Forms.Label
    Friend WithEvents Label484 As System.Windows.Forms.Label
    Friend WithEvents Label485 As System.Windows.Forms.Label
    Friend WithEvents Label486 As System.Windows.Forms.Label
    Friend WithEvents Label487 As System.Windows.Forms.Label
    Friend WithEvents Label488 As System.Windows.Forms.Label
    Friend WithEvents Label489 As System.Windows.Forms.Label
    Friend WithEvents Label490 As System.Windows.Forms.Label
    ''' <summary>
    ''' GroupControl is a DevExpress container with a caption. Which controls it holds is set
    ''' wherever controls are added to it, not by where it is declared among these fields.
    ''' </summary>
    Friend WithEvents GroupControl43 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtDF001873 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDF001872 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDF001871 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDF001870 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDF001869 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDF001868 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDF001867 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDF001866 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDF001865 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDF001864 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDF001863 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDF001862 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDF001861 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDF001860 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' These names break the pattern with an A/B letter pair for each of 57, 58 and 59. Code that
    ''' builds a name such as "txtDF0018" plus a number would not find these fields.
    ''' </summary>
    Friend WithEvents txtDF001B59 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDF001A59 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDF001B58 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDF001A58 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDF001B57 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDF001A57 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDF001856 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' CheckEdit holds a checked state rather than typed text, so code that reads values from these
    ''' two must use the check state.
    ''' </summary>
    Friend WithEvents chkDF001855 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkDF001854 As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' Label numbering jumps from 561 to 563 here, so the sequence has gaps.
    ''' </summary>
    Friend WithEvents Label561 As System.Windows.Forms.Label
    Friend WithEvents Label563 As System.Windows.Forms.Label
    Friend WithEvents Label564 As System.Windows.Forms.Label
    Friend WithEvents Label565 As System.Windows.Forms.Label
    Friend WithEvents Label566 As System.Windows.Forms.Label
    Friend WithEvents Label567 As System.Windows.Forms.Label
    Friend WithEvents Label568 As System.Windows.Forms.Label
    Friend WithEvents Label569 As System.Windows.Forms.Label
    Friend WithEvents Label570 As System.Windows.Forms.Label
    Friend WithEvents Label571 As System.Windows.Forms.Label
    Friend WithEvents Label572 As System.Windows.Forms.Label
    Friend WithEvents Label573 As System.Windows.Forms.Label
    Friend WithEvents Label574 As System.Windows.Forms.Label
    Friend WithEvents Label575 As System.Windows.Forms.Label
    Friend WithEvents Label576 As System.Windows.Forms.Label
    Friend WithEvents Label577 As System.Windows.Forms.Label
    Friend WithEvents Label578 As System.Windows.Forms.Label
    Friend WithEvents Label579 As System.Windows.Forms.Label
    Friend WithEvents Label580 As System.Windows.Forms.Label
    Friend WithEvents Label581 As System.Windows.Forms.Label
    Friend WithEvents Label582 As System.Windows.Forms.Label
    Friend WithEvents Label583 As System.Windows.Forms.Label
    Friend WithEvents Label584 As System.Windows.Forms.Label
    Friend WithEvents Label585 As System.Windows.Forms.Label
    Friend WithEvents Label586 As System.Windows.Forms.Label
    Friend WithEvents GroupControl28 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtDC001052 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' This control comes from DevExpress.XtraScheduler.UI and is built to list a scheduler's
    ''' resources. It is unlike the text and check editors around it.
    ''' </summary>
    Friend WithEvents cmbDC001051 As DevExpress.XtraScheduler.UI.ResourcesComboBoxControl
    ''' <summary>
    ''' Three check editors share the DC001050 prefix, with numeric suffixes _12 down to _10.
    ''' </summary>
    Friend WithEvents chkDC001050_12 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkDC001050_11 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkDC001050_10 As DevExpress.XtraEditors.CheckEdit

End Class
