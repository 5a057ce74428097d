''' <summary>
''' The base of every window of the suite: the application, the menu and the company it works on,
''' the binding of its fields to the data, the rules of its fields, lookups, help, and the events of
''' the entities it uses.
''' </summary>
Public Class FRM__CHIL
    Inherits Form

    Public oApp As CLE__APP
    Public oMenu As CLE__MENU
    Public DittaCorrente As String = ""
    Public GctlTipoDoc As String = ""
    Public NTSScript As New NTSScriptEngine
    Public bRemoting As Boolean = False
    Public strRemoteServer As String = ""
    Public strRemotePort As String = ""
    Public frmPopup As New DevExpress.Utils.ToolTipController
    Public frmAuto As New DevExpress.Utils.ToolTipController
    Public dttSmartArt As New DataTable

    ''' <summary>Raised the first time the window is activated.</summary>
    Public Event ActivatedFirst As EventHandler

    Private bAttivataPrimaVolta As Boolean = False
    Private bChiusa As Boolean = False
    Private ReadOnly oRegole As New List(Of Control)
    Private ReadOnly oSorgenti As New List(Of BindingSource)
    ''' <summary>The modal windows open now, the topmost last.</summary>
    Private Shared ReadOnly oModali As New List(Of FRM__CHIL)

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        If Modal Then oModali.Add(Me)
        MyBase.OnLoad(e)
    End Sub

    Protected Overrides Sub OnActivated(ByVal e As EventArgs)
        MyBase.OnActivated(e)
        AttivataPrimaVolta()
    End Sub

    ''' <summary>Where no window manager activates windows, being shown counts as being activated.</summary>
    Protected Overrides Sub OnShown(ByVal e As EventArgs)
        MyBase.OnShown(e)
        AttivataPrimaVolta()
    End Sub

    Private Sub AttivataPrimaVolta()
        If bAttivataPrimaVolta Then Return
        bAttivataPrimaVolta = True
        RaiseEvent ActivatedFirst(Me, EventArgs.Empty)
    End Sub

    Protected Overrides Sub OnFormClosed(ByVal e As FormClosedEventArgs)
        bChiusa = True
        oModali.Remove(Me)
        MyBase.OnFormClosed(e)
    End Sub

    ''' <summary>A window disposed without being closed is no longer an open modal window either.</summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        oModali.Remove(Me)
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>F1 shows the help of the window.</summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        If keyData = Keys.F1 Then
            NTSGuida()
            Return True
        End If
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    ''' <summary>Shows the help of the window.</summary>
    Public Overridable Sub NTSGuida()
        NTSHelpViewer.Mostra(Me)
    End Sub

    ''' <summary>
    ''' Shows the message an entity sends; a message whose event starts with INFO is information, any
    ''' other an error. A window that was closed shows none: the messages go to the windows in use.
    ''' </summary>
    Public Overridable Sub GestisciEventiEntity(ByVal sender As Object, ByRef e As NTSEventArgs)
        If bChiusa OrElse IsDisposed OrElse e.Messaggio = "" Then Return
        If e.TipoEvento.StartsWith("INFO") Then oApp.MsgBoxInfo(e.Messaggio) Else oApp.MsgBoxErr(e.Messaggio)
    End Sub

    ''' <summary>True when this window handles the entity's events: it is not closed, and it is the topmost modal window, or none is open.</summary>
    Public Overridable Function IsMyThrowRemoteEvent() As Boolean
        If bChiusa OrElse IsDisposed Then Return False
        If oModali.Count = 0 Then Return True
        Return oModali(oModali.Count - 1) Is Me
    End Function

    ''' <summary>Runs the customization script of the window for strEvento.</summary>
    Public Overridable Function NTSScriptExec(ByVal strEvento As String, ByVal oForm As Object, ByVal oParam As Object) As Object
        Return NTSScript.Exec(strEvento, oForm, oParam)
    End Function

    ''' <summary>Suspends the layout of ctrl while its fields are set up, and resumes it at the end.</summary>
    Public Overridable Sub InitControlsBeginEndInit(ByVal ctrl As Control, ByVal bEnd As Boolean)
        If bEnd Then ctrl.ResumeLayout(True) Else ctrl.SuspendLayout()
    End Sub

    ''' <summary>Every control of ctrl, at any depth.</summary>
    Public Shared Function NTSControlli(ByVal ctrl As Control) As List(Of Control)
        Dim l As New List(Of Control)
        For Each c As Control In ctrl.Controls
            l.Add(c)
            l.AddRange(NTSControlli(c))
        Next
        Return l
    End Function

    ''' <summary>Takes the fields whose rules (label, required, length, range, default) were set up, for the checks and defaults.</summary>
    Public Overridable Sub GctlSetRoules()
        oRegole.Clear()
        For Each c As Control In NTSControlli(Me)
            If TypeOf c Is NTSTextBoxBase OrElse TypeOf c Is NTSComboBox OrElse TypeOf c Is NTSGrid Then oRegole.Add(c)
        Next
    End Sub

    ''' <summary>Gives a control, toolbar item or grid column back its normal state: enabled, and visible too when bVisibile.</summary>
    Public Overridable Sub GctlSetVisEnab(ByVal ctrl As Object, ByVal bVisibile As Boolean)
        If bVisibile Then ctrl.Visible = True
        ctrl.Enabled = True
    End Sub

    ''' <summary>Puts the default of each field that has one into the record; with bSoloVuoti, only into the empty fields.</summary>
    Public Overridable Sub GctlApplicaDefaultValue(ByVal bSoloVuoti As Boolean)
        For Each c As Control In oRegole
            If TypeOf c Is NTSTextBoxBase Then CType(c, NTSTextBoxBase).NTSApplicaDefault(bSoloVuoti)
            If TypeOf c Is NTSComboBox Then CType(c, NTSComboBox).NTSApplicaDefault(bSoloVuoti)
        Next
    End Sub

    ''' <summary>Checks every field, and the current row of every grid, against its rules; names the first wrong one and puts the focus on it.</summary>
    Public Overridable Function GctlControllaOutNotEqual() As Boolean
        Dim strMsg As String = ""
        For Each c As Control In oRegole
            Dim bOk As Boolean
            If TypeOf c Is NTSTextBoxBase Then
                bOk = CType(c, NTSTextBoxBase).NTSControllaValore(strMsg)
            ElseIf TypeOf c Is NTSComboBox Then
                bOk = True
            Else
                bOk = CType(CType(c, NTSGrid).MainView, NTSGridView).NTSControllaRigaCorrente(strMsg)
            End If
            If Not bOk Then
                oApp.MsgBoxErr(strMsg)
                Dim p As Control = c.Parent
                While p IsNot Nothing AndAlso Not TypeOf p Is TabPage
                    p = p.Parent
                End While
                If p IsNot Nothing Then CType(p.Parent, TabControl).SelectedTab = CType(p, TabPage)
                c.Focus()
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>Ends the edit under way: the focused field writes its value, grids and bound records take their pending edits.</summary>
    Public Overridable Sub ValidaLastControl()
        If ActiveControl IsNot Nothing Then NTSScriviBinding(ActiveControl)
        For Each c As Control In NTSControlli(Me)
            If TypeOf c Is NTSGrid Then
                CType(c, NTSGrid).Grid.EndEdit()
                If TypeOf CType(c, NTSGrid).DataSource Is BindingSource Then CType(CType(c, NTSGrid).DataSource, BindingSource).EndEdit()
            End If
        Next
        For Each bs As BindingSource In oSorgenti
            bs.EndEdit()
        Next
    End Sub

    ''' <summary>The control that has the focus, which a lookup works on; Nothing when none has it.</summary>
    Public Overridable Function NTSFindControlForZoom() As Control
        Return ActiveControl
    End Function

    ''' <summary>The lookup of the focused field's table, or of the focused grid column's zoom; the code picked goes into the field.</summary>
    Public Overridable Sub NTSCallStandardZoom()
        Dim c As Control = NTSFindControlForZoom()
        If TypeOf c Is NTSTextBoxBase AndAlso CType(c, NTSTextBoxBase).NTSZoom <> "" Then
            Dim ed As NTSTextBoxBase = CType(c, NTSTextBoxBase)
            NTSZOOM.strIn = ed.Text
            NTSZOOM.ZoomStrIn(ed.NTSZoom, DittaCorrente, New CLE__PATB)
            If NTSZOOM.strIn <> ed.Text Then ed.NTSTextDB = NTSZOOM.strIn
        ElseIf TypeOf c Is NTSGrid Then
            CType(CType(c, NTSGrid).MainView, NTSGridView).NTSZoomColonnaCorrente(DittaCorrente)
        End If
    End Sub

    ''' <summary>A new window of this program by its class name, to be shown modal by the caller.</summary>
    Public Overridable Function NTSNewFormModal(ByVal strForm As String) As FRM__CHIL
        Return CType(Activator.CreateInstance(GetType(FRM__CHIL).Assembly.GetType("SytaVan." & strForm, True, True)), FRM__CHIL)
    End Function

    ''' <summary>
    ''' Binds every control of frm whose NTSDbField is "TABLE.column", TABLE being the table of bs, to
    ''' that column of the current record of bs. A control writes its value while it is validated,
    ''' as DevExpress editors do, so that a value the entity refuses is gone before the window's own
    ''' Validated handlers run.
    ''' </summary>
    Public Overridable Sub NTSFormAddDataBinding(ByVal bs As BindingSource, ByVal frm As Control)
        If Not oSorgenti.Contains(bs) Then
            oSorgenti.Add(bs)
            ' Any change of the records, by a field, the entity or a restore, shows them again.
            AddHandler bs.ListChanged, Sub(s, e) NTSRileggi(bs)
        End If
        Dim dt As DataTable = TryCast(bs.DataSource, DataTable)
        For Each c As Control In NTSControlli(frm)
            Dim strField As String = ""
            Dim strProp As String = "Text"
            If TypeOf c Is NTSCheckBox Then
                strField = CType(c, NTSCheckBox).NTSText.NTSDbField
                strProp = "NTSValore"
            ElseIf TypeOf c Is NTSComboBox Then
                strField = CType(c, NTSComboBox).NTSDbField
                strProp = "SelectedValue"
            ElseIf TypeOf c Is NTSLabel Then
                strField = CType(c, NTSLabel).NTSDbField
            ElseIf TypeOf c Is NTSTextBoxBase Then
                strField = CType(c, NTSTextBoxBase).NTSDbField
            End If
            Dim parti() As String = strField.Split("."c)
            If parti.Length <> 2 OrElse dt Is Nothing OrElse Not String.Equals(parti(0), dt.TableName, StringComparison.OrdinalIgnoreCase) OrElse Not dt.Columns.Contains(parti(1)) Then Continue For
            Dim col As DataColumn = dt.Columns(parti(1))
            Dim b As New Binding(strProp, bs, col.ColumnName, True, DataSourceUpdateMode.Never)
            b.NullValue = ""
            If col.DataType Is GetType(String) Then b.DataSourceNullValue = ""
            If col.DataType Is GetType(Date) Then
                AddHandler b.Format, Sub(s, e) If TypeOf e.Value Is Date Then e.Value = CDate(e.Value).ToString("dd/MM/yyyy")
                AddHandler b.Parse, Sub(s, e) e.Value = NTSCDate(e.Value)
            ElseIf col.DataType IsNot GetType(String) Then
                AddHandler b.Parse, Sub(s, e) If NTSCStr(e.Value).Trim = "" Then e.Value = 0
            End If
            c.DataBindings.Add(b)
            RemoveHandler c.Validating, AddressOf Campo_Validating
            AddHandler c.Validating, AddressOf Campo_Validating
        Next
    End Sub

    Private Sub Campo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        NTSScriviBinding(CType(sender, Control))
    End Sub

    ''' <summary>
    ''' Writes the value of ctrl into the record when it differs from the record's, and commits it; the
    ''' change of the record shows it again (see NTSFormAddDataBinding), as the entity may have refused
    ''' the value or filled a description. As on .NET, text that the column can't take leaves the
    ''' record as it was: the field says why and shows the record's value again.
    ''' </summary>
    Private Sub NTSScriviBinding(ByVal ctrl As Control)
        For Each b As Binding In ctrl.DataBindings
            Dim drv As DataRowView = TryCast(CType(b.DataSource, BindingSource).Current, DataRowView)
            If drv Is Nothing Then Continue For
            Dim oValore As Object = drv(b.BindingMemberInfo.BindingField)
            Dim strValore As String = If(TypeOf oValore Is Date, CDate(oValore).ToString("dd/MM/yyyy"), NTSCStr(oValore))
            If NTSCStr(CallByName(ctrl, b.PropertyName, CallType.Get)) = strValore Then Continue For
            Try
                b.WriteValue()
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is ArgumentException
                Dim strMsg As String = ex.Message
                If TypeOf ctrl Is NTSTextBoxBase Then CType(ctrl, NTSTextBoxBase).NTSControllaValore(strMsg)
                oApp.MsgBoxErr(strMsg)
                b.ReadValue()
                Continue For
            End Try
            CType(b.DataSource, BindingSource).EndEdit()
        Next
    End Sub

    ''' <summary>Shows the current record of bs again in every control bound to it.</summary>
    Private Sub NTSRileggi(ByVal bs As BindingSource)
        For Each c As Control In NTSControlli(Me)
            For Each b As Binding In c.DataBindings
                If b.DataSource Is bs Then b.ReadValue()
            Next
        Next
    End Sub

    ''' <summary>Writes oValore into the column of the current record that ctrl is bound to; the change of the record shows it again.</summary>
    Public Overridable Sub NTSScriviCampo(ByVal ctrl As Control, ByVal oValore As Object)
        For Each b As Binding In ctrl.DataBindings
            Dim drv As DataRowView = TryCast(CType(b.DataSource, BindingSource).Current, DataRowView)
            If drv Is Nothing Then Continue For
            Dim col As DataColumn = drv.Row.Table.Columns(b.BindingMemberInfo.BindingField)
            If col.DataType IsNot GetType(String) AndAlso NTSCStr(oValore).Trim = "" Then oValore = If(col.DataType Is GetType(Date), DBNull.Value, CObj(0))
            drv.Row(col) = oValore
        Next
    End Sub

    ''' <summary>Unbinds every control of frm.</summary>
    Public Overridable Sub NTSFormClearDataBinding(ByVal frm As Control)
        For Each c As Control In NTSControlli(frm)
            c.DataBindings.Clear()
        Next
    End Sub
End Class
