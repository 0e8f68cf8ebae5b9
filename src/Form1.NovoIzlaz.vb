' Declares the form's panels, labels, check boxes, combo boxes, rich text boxes, buttons and
' column headers as WithEvents fields, and handles the Click events of btnIZLAZ and btnNOVO.
' btnIZLAZ_Click asks a Yes/No question and ends the application only on Yes. btnNOVO_Click asks a
' Yes/No/Cancel question and resets input fields and ListView1 so a new entry can be started. Its
' Yes and No branches differ only in whether tbKUPAC is cleared, so No keeps that text for the
' next entry. Neither handler changes the check boxes, the rich text boxes, cmbABS or cmbMEL.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets any method of Form1 bind to these controls' events through a Handles clause,
    ''' and those bindings move with the field whenever a new instance is assigned to it.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tbNAPOMENA As System.Windows.Forms.TextBox
    Friend WithEvents chb2DM As System.Windows.Forms.CheckBox
    Friend WithEvents chb1LM As System.Windows.Forms.CheckBox
    Friend WithEvents chb1LA As System.Windows.Forms.CheckBox
    Friend WithEvents chb2GM As System.Windows.Forms.CheckBox
    Friend WithEvents chb1DM As System.Windows.Forms.CheckBox
    Friend WithEvents chb2DA As System.Windows.Forms.CheckBox
    Friend WithEvents chb1DA As System.Windows.Forms.CheckBox
    Friend WithEvents chb2GA As System.Windows.Forms.CheckBox
    Friend WithEvents btnNOVO As System.Windows.Forms.Button
    Friend WithEvents btnIZLAZ As System.Windows.Forms.Button
    Friend WithEvents btnOBRISI As System.Windows.Forms.Button
    Friend WithEvents btnAZURIRAJ As System.Windows.Forms.Button
    Friend WithEvents btnPRIHVATI As System.Windows.Forms.Button
    Friend WithEvents cmbABS As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMEL As System.Windows.Forms.ComboBox
    Friend WithEvents rtbKANTG As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbKANTD As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbKANTDO As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbKANTL As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox4 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox

    Private Sub btnIZLAZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIZLAZ.Click
        ' Application.Exit asks every message loop of the application to end and closes its forms,
        ' not only this one. Answering No changes nothing.
        If MessageBox.Show("Zelite zatvoriti aplikaciju?", "Izlaz", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Windows.Forms.Application.Exit()
        End If

    End Sub

    Private Sub btnNOVO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNOVO.Click
        ' With the three answers, Yes clears every listed field including tbKUPAC. No clears the
        ' same fields but keeps tbKUPAC. Cancel, or closing the box, matches neither branch and
        ' leaves the form untouched.
        Dim result As DialogResult = MessageBox.Show("NOVI KUPAC ?", "Novi nalog", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
        If result = DialogResult.Yes Then
            tbKUPAC.Text = ""
            cmbMATERIJAL.Text = ""
            ComboBox1.Text = ""
            tb1MJERA.Text = ""
            tb2MJERA.Text = ""
            tbKOM.Text = ""
            tbNAPOMENA.Text = ""
            ' Items.Clear removes every row but keeps the list's columns, so new rows can be added
            ' straight away.
            ListView1.Items.Clear()

        ElseIf result = DialogResult.No Then
            ' These are the same resets as in the Yes branch minus tbKUPAC. A field added to one
            ' branch needs adding to the other to keep the two in step.
            cmbMATERIJAL.Text = ""
            ComboBox1.Text = ""
            tb1MJERA.Text = ""
            tb2MJERA.Text = ""
            tbKOM.Text = ""
            tbNAPOMENA.Text = ""
            ListView1.Items.Clear()

        End If


    End Sub

    Friend WithEvents btnSNIMI As System.Windows.Forms.Button
    ''' <summary>
    ''' ColumnHeader2 through ColumnHeader10 are nine header fields. Clearing ListView1's items in
    ''' btnNOVO_Click does not remove column headers.
    ''' </summary>
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
End Class
