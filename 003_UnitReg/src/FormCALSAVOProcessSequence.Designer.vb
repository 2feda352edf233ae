<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCALSAVOProcessSequence
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LblRootScript = New DevExpress.XtraEditors.LabelControl()
        Me.CmbRootScript = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.gcScript = New DevExpress.XtraGrid.GridControl()
        Me.GridViewScript = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gvColScript = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcSequence = New DevExpress.XtraGrid.GridControl()
        Me.GridViewSequence = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gvColSeqScript = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColSequence = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BtnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnRemove = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnUp = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnDown = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'LblRootScript
        '
        Me.LblRootScript.Location = New System.Drawing.Point(12, 15)
        Me.LblRootScript.Name = "LblRootScript"
        Me.LblRootScript.Text = "Root Script:"
        '
        'CmbRootScript
        '
        Me.CmbRootScript.Location = New System.Drawing.Point(100, 12)
        Me.CmbRootScript.Name = "CmbRootScript"
        Me.CmbRootScript.Properties.Items.AddRange(New Object() {"SOD", "EOD", "EOM", "CLL"})
        Me.CmbRootScript.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbRootScript.Size = New System.Drawing.Size(150, 22)
        '
        'gcScript
        '
        Me.gcScript.Location = New System.Drawing.Point(12, 45)
        Me.gcScript.MainView = Me.GridViewScript
        Me.gcScript.Name = "gcScript"
        Me.gcScript.Size = New System.Drawing.Size(260, 330)
        Me.gcScript.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewScript})
        '
        'GridViewScript
        '
        Me.GridViewScript.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gvColScript})
        Me.GridViewScript.GridControl = Me.gcScript
        Me.GridViewScript.Name = "GridViewScript"
        Me.GridViewScript.OptionsBehavior.Editable = False
        '
        'gvColScript
        '
        Me.gvColScript.Caption = "Script"
        Me.gvColScript.FieldName = "qScriptID"
        Me.gvColScript.Name = "gvColScript"
        Me.gvColScript.Visible = True
        Me.gvColScript.VisibleIndex = 0
        '
        'gcSequence
        '
        Me.gcSequence.Location = New System.Drawing.Point(370, 45)
        Me.gcSequence.MainView = Me.GridViewSequence
        Me.gcSequence.Name = "gcSequence"
        Me.gcSequence.Size = New System.Drawing.Size(300, 330)
        Me.gcSequence.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewSequence})
        '
        'GridViewSequence
        '
        Me.GridViewSequence.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gvColSeqScript, Me.gvColSequence})
        Me.GridViewSequence.GridControl = Me.gcSequence
        Me.GridViewSequence.Name = "GridViewSequence"
        Me.GridViewSequence.OptionsBehavior.Editable = False
        '
        'gvColSeqScript
        '
        Me.gvColSeqScript.Caption = "Script"
        Me.gvColSeqScript.FieldName = "qScriptID"
        Me.gvColSeqScript.Name = "gvColSeqScript"
        Me.gvColSeqScript.Visible = True
        Me.gvColSeqScript.VisibleIndex = 0
        '
        'gvColSequence
        '
        Me.gvColSequence.Caption = "Sequence"
        Me.gvColSequence.FieldName = "Sequence"
        Me.gvColSequence.Name = "gvColSequence"
        Me.gvColSequence.Visible = True
        Me.gvColSequence.VisibleIndex = 1
        '
        'BtnAdd
        '
        Me.BtnAdd.Location = New System.Drawing.Point(285, 120)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(70, 25)
        Me.BtnAdd.Text = ">>"
        '
        'BtnRemove
        '
        Me.BtnRemove.Location = New System.Drawing.Point(285, 155)
        Me.BtnRemove.Name = "BtnRemove"
        Me.BtnRemove.Size = New System.Drawing.Size(70, 25)
        Me.BtnRemove.Text = "<<"
        '
        'BtnUp
        '
        Me.BtnUp.Location = New System.Drawing.Point(680, 120)
        Me.BtnUp.Name = "BtnUp"
        Me.BtnUp.Size = New System.Drawing.Size(70, 25)
        Me.BtnUp.Text = "Up"
        '
        'BtnDown
        '
        Me.BtnDown.Location = New System.Drawing.Point(680, 155)
        Me.BtnDown.Name = "BtnDown"
        Me.BtnDown.Size = New System.Drawing.Size(70, 25)
        Me.BtnDown.Text = "Down"
        '
        'BtnSave
        '
        Me.BtnSave.Location = New System.Drawing.Point(680, 350)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(70, 25)
        Me.BtnSave.Text = "Save"
        '
        'FormCALSAVOProcessSequence
        '
        Me.ClientSize = New System.Drawing.Size(765, 390)
        Me.Controls.Add(Me.LblRootScript)
        Me.Controls.Add(Me.CmbRootScript)
        Me.Controls.Add(Me.gcScript)
        Me.Controls.Add(Me.gcSequence)
        Me.Controls.Add(Me.BtnAdd)
        Me.Controls.Add(Me.BtnRemove)
        Me.Controls.Add(Me.BtnUp)
        Me.Controls.Add(Me.BtnDown)
        Me.Controls.Add(Me.BtnSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormCALSAVOProcessSequence"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Process Sequence CALSAVO"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LblRootScript As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbRootScript As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents gcScript As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewScript As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gvColScript As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcSequence As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewSequence As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gvColSeqScript As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColSequence As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnRemove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnUp As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnDown As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
End Class
