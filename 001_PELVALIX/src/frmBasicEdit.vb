Imports DevExpress.XtraEditors
Imports System.Reflection

Public Class frmBasicEdit
    Public myContext As DDataContext
    Protected ClosedByButton As Boolean = False
    ''' <summary>
    ''' A bound of 2 gives three elements. GetWindowSize fills only the first two.
    ''' </summary>
    Protected formSize(2) As Integer
    'tyhle prvky se nenastavují, při režimu read only
    Private ignoreButtonFormats() As String = New String() {"Tisk*", "Zrušit", "Storno", "Otevřít*", "Upravit*", "Upravit *", "Jen vybrané kódy*", "Čárové kódy*"}

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()

        ' This call is required by the Windows.NET Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Me.MdiParent = frmStart

    End Sub
    ''' <summary>
    ''' Přípravné funkce pro kontroly atd. - podkladová, do konkrétních forms přepsat
    ''' Vrací True, pokud jsou podmínky splněny
    ''' </summary>
    Protected Overridable Function prepareToSave() As Boolean
        ''tyto musíme mít informaci už v edit formu a současně ve frmStart (object je global entita, jejich refresh ma byt provaden ve vstupnich objektech,: tj. frmStart )
        Return True
    End Function

    ''' <summary>
    ''' Tuto metodu menit ve všech formsech, tj.:
    ''' 1) vlastni ulozeni dat
    ''' 2) vlozit kod do frmStart: Refresh() dat na akt. formu (nactene datove kolekce atd. )
    ''' </summary>
    Protected Overridable Function SaveData(Optional ByVal AndClose As Boolean = True) As Boolean
        ' A form without its own save stores the record it edits, its field tatoEntita that the ID
        ' setter fills, unless its prepareToSave refuses; a new one (ID 0) is queued for insert first.
        Dim pole As FieldInfo = Me.GetType.GetField("tatoEntita", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase)
        If pole Is Nothing OrElse myContext Is Nothing Then Return False
        Dim entita As Object = Nothing
        If prepareToSave() Then entita = pole.GetValue(Me)
        If entita Is Nothing Then
            ClosedByButton = False
            Return False
        End If
        If Me.ID = 0 AndAlso Not myContext.GetChangeSet.Inserts.Contains(entita) Then myContext.GetTable(entita.GetType).InsertOnSubmit(entita)
        If Not SaveToDB(myContext, True, True) Then
            ClosedByButton = False
            Return False
        End If
        If AndClose Then Me.Close()
        Return True
    End Function
    Protected Overridable Function SaveDataAndPDF(Optional ByVal AndClose As Boolean = True) As Boolean
        Return False
    End Function

    Public Function CallSaveData(Optional ByVal AndClose As Boolean = True) As Boolean
        Return SaveData(AndClose)
    End Function


    ''' <summary>
    ''' The base form reports 0 and ignores assigned values.
    ''' </summary>
    Public Overridable Property ID As Integer
        Get
            Return 0
        End Get
        Set(value As Integer)

        End Set
    End Property

    ''' <summary>
    ''' Skipping the prompt when ClosedByButton is set leaves the save-or-discard decision to the
    ''' button handler that started the close.
    ''' </summary>
    Protected Sub frmBasicEdit_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Test dirty changes
        Dim Anwser As MsgBoxResult
        If Me.ClosedByButton Then
            'zavřen stiskem tlačítka == rozhodnutí běží už v rámci tlačítka - většinou Zavřít, pokud nastal
        Else
            ' Runs before IsDirty so an override can bring pending input into the context first.
            ' Its return value is ignored here.
            Me.prepareToSave()
            If IsDirty(Me.myContext) Then
                Anwser = mod9.DotazovaciHlaseni("Chcete uložit změny do databáze, než toto okno zavřete?")
                Select Case Anwser
                    Case MsgBoxResult.Cancel
                        e.Cancel = True
                    Case MsgBoxResult.Yes
                        ' Yes cancels this close. SaveData runs with AndClose = True, so whether
                        ' the form then closes is up to the override; it runs once this close is
                        ' over, as a form closed inside it is disposed under the MDI title button
                        ' that started it (Mono's repaints the form after a cancelled close).
                        e.Cancel = True
                        Me.BeginInvoke(New Action(Sub() Me.SaveData()))
                    Case MsgBoxResult.No
                        e.Cancel = False
                        Exit Sub
                End Select
            End If
        End If
    End Sub
    Protected Sub GetWindowSize()
        formSize(0) = Me.Width
        formSize(1) = Me.Height
    End Sub

    Private Sub frmBasicEdit_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Mono docks nothing in a form that sizes itself: the OK/Zrušit band would stay where this
        ' base form's designer put it, behind or below the derived form's controls.
        Me.AutoSize = False
    End Sub

    ''' <summary>
    ''' Mono's Binding does less than .NET's: it drops the constructor's formattingEnabled (so format strings are not
    ''' applied and a value that can't be written throws), hands DBNull for an empty control to Parse handlers and fields
    ''' where .NET gives Nothing, turns no value into the type under a Nullable (a SpinEdit's Decimal into Byte?), no
    ''' formatted text ("35,00 Kč") into a number and no Boolean into a CheckState. Each binding of the form, also one
    ''' added later, is given that here, before the controls' handles (made after the form's) first show a value.
    ''' </summary>
    Protected Overrides Sub OnHandleCreated(e As EventArgs)
        VazbyJakoNET(Me)
        MyBase.OnHandleCreated(e)
    End Sub

    Friend Shared Sub VazbyJakoNET(control As Control)
        RemoveHandler control.DataBindings.CollectionChanged, AddressOf VazbaPridana
        AddHandler control.DataBindings.CollectionChanged, AddressOf VazbaPridana
        For Each b As Binding In control.DataBindings
            VazbaPridana(Nothing, New ComponentModel.CollectionChangeEventArgs(ComponentModel.CollectionChangeAction.Add, b))
        Next
        If control.DataBindings.Count > 0 AndAlso control.BindingContext IsNot Nothing Then
            ' Mono's BindingContext getter keeps the parent's context without raising BindingContextChanged, so designer
            ' bindings under an MDI child never find their BindingSource: emptying it raises that change.
            control.BindingContext = Nothing
        End If
        For Each child As Control In control.Controls
            VazbyJakoNET(child)
        Next
    End Sub

    Private Shared Sub VazbaPridana(sender As Object, e As ComponentModel.CollectionChangeEventArgs)
        Dim b = TryCast(e.Element, Binding)
        If b Is Nothing OrElse e.Action <> ComponentModel.CollectionChangeAction.Add Then Exit Sub
        b.FormattingEnabled = True
        RemoveHandler b.Format, AddressOf FormatJakoNET
        AddHandler b.Format, AddressOf FormatJakoNET
        RemoveHandler b.Parse, AddressOf ParseJakoNET
        AddHandler b.Parse, AddressOf ParseJakoNET
        Dim zdroj = TryCast(b.DataSource, BindingSource)
        If zdroj Is Nothing Then Exit Sub
        RemoveHandler zdroj.ListChanged, AddressOf ZaznamZmenen
        AddHandler zdroj.ListChanged, AddressOf ZaznamZmenen
    End Sub

    ''' <summary>Mono's CurrencyManager shows no value that the code sets on the record (a chosen document's name and
    ''' size): as on .NET, its bindings read the changed record again, but for one that writes on each change
    ''' (OnPropertyChanged) while it writes: the box being typed into keeps its text and caret.</summary>
    Private Shared Sub ZaznamZmenen(sender As Object, e As ComponentModel.ListChangedEventArgs)
        If e.ListChangedType <> ComponentModel.ListChangedType.ItemChanged Then Exit Sub
        For Each b As Binding In DirectCast(sender, BindingSource).CurrencyManager.Bindings
            If b IsNot zapisujici OrElse b.DataSourceUpdateMode <> DataSourceUpdateMode.OnPropertyChanged Then b.ReadValue()
        Next
        zapisujici = Nothing
    End Sub

    ''' <summary>The binding writing its control's value into the record, from its Parse to the change of the record it
    ''' makes (Mono raises no BindingComplete).</summary>
    Private Shared zapisujici As Binding

    Private Shared Sub FormatJakoNET(sender As Object, e As ConvertEventArgs)
        If e.DesiredType Is GetType(CheckState) AndAlso Not TypeOf e.Value Is CheckState Then
            e.Value = If(TypeOf e.Value Is Boolean, If(CBool(e.Value), CheckState.Checked, CheckState.Unchecked), CheckState.Indeterminate)
        ElseIf e.DesiredType Is GetType(String) AndAlso TypeOf e.Value Is IFormattable AndAlso DirectCast(sender, Binding).FormatString = "" Then
            ' Without a format string .NET shows the value through its type converter (a date without its midnight).
            e.Value = ComponentModel.TypeDescriptor.GetConverter(e.Value).ConvertToString(e.Value)
        End If
    End Sub

    Private Shared Sub ParseJakoNET(sender As Object, e As ConvertEventArgs)
        zapisujici = DirectCast(sender, Binding)
        Dim typ = If(Nullable.GetUnderlyingType(e.DesiredType), e.DesiredType)
        Dim cislo As Decimal
        If TypeOf e.Value Is CheckState Then
            e.Value = If(CType(e.Value, CheckState) = CheckState.Indeterminate, Nothing, CObj(CType(e.Value, CheckState) = CheckState.Checked))
        ElseIf TypeOf e.Value Is String AndAlso Type.GetTypeCode(typ) >= TypeCode.SByte AndAlso Type.GetTypeCode(typ) <= TypeCode.Decimal AndAlso
               Decimal.TryParse(CStr(e.Value), Globalization.NumberStyles.Any, If(DirectCast(sender, Binding).FormatInfo, Globalization.CultureInfo.CurrentCulture), cislo) Then
            e.Value = cislo
        End If
        If TypeOf e.Value Is DBNull AndAlso (typ IsNot e.DesiredType OrElse Not typ.IsValueType) Then
            e.Value = Nothing
        ElseIf TypeOf e.Value Is IConvertible AndAlso Not TypeOf e.Value Is String AndAlso Not TypeOf e.Value Is DBNull AndAlso
               Not typ.IsInstanceOfType(e.Value) AndAlso GetType(IConvertible).IsAssignableFrom(typ) Then
            e.Value = Convert.ChangeType(e.Value, typ)
        End If
    End Sub

    ''' <summary>
    ''' A form taken out of the main window (MdiParent = Nothing, to be shown with ShowDialog) keeps on Mono the handlers
    ''' of its MDI window manager, which throw when its title, size, place or visibility changes: they are taken off first.
    ''' </summary>
    Public Shadows Property MdiParent As Form
        Get
            Return MyBase.MdiParent
        End Get
        Set(value As Form)
            Dim spravce = GetType(Form).GetField("window_manager", BindingFlags.Instance Or BindingFlags.NonPublic)?.GetValue(Me)
            If value Is Nothing AndAlso spravce IsNot Nothing AndAlso MyBase.MdiParent IsNot Nothing Then
                For Each udalost In {"TextChanged", "SizeChanged", "LocationChanged", "VisibleChanged"}
                    GetType(Control).GetEvent(udalost).RemoveEventHandler(Me, [Delegate].CreateDelegate(GetType(EventHandler), spravce, "Form" & udalost & "Handler"))
                Next
            End If
            MyBase.MdiParent = value
        End Set
    End Property

    ''' <summary>
    ''' Mono's ContainerControl.Validate validates nothing. As on .NET, the focused control and the controls around it
    ''' raise Validating (which writes what was typed into their bindings) and Validated; False when one cancels.
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        Dim c As Control = Me.ActiveControl
        While TypeOf c Is ContainerControl AndAlso DirectCast(c, ContainerControl).ActiveControl IsNot Nothing
            c = DirectCast(c, ContainerControl).ActiveControl
        End While
        While c IsNot Nothing AndAlso c IsNot Me
            If c.CausesValidation Then
                Dim e As New ComponentModel.CancelEventArgs
                GetType(Control).GetMethod("OnValidating", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {e})
                If e.Cancel Then Return False
                GetType(Control).GetMethod("OnValidated", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
            End If
            c = c.Parent
        End While
        Return True
    End Function

    Private Sub panCudliky_okClicked() Handles panCudliky.okClicked
        If Me.Validate Then
            ' Set before SaveData so a Close issued from SaveData (or after it, as an upload's end
            ' does) skips the prompt. A failed save resets it, so a later close still asks.
            ClosedByButton = True
            If Not Me.SaveData() Then ClosedByButton = False
        End If
    End Sub

    Private Sub panCudliky_cancelClicked() Handles panCudliky.cancelClicked
        ClosedByButton = True
        Me.Close()
    End Sub

    Private Sub panCudliky_helpClicked() Handles panCudliky.helpClicked
        'pozor! funguje jen, kdyz HelpProvider.SetHelpKeyword(Me, strTema) ve vazajici Form nastavi uroven uzivatele od ktere se znenina napovedy rozlisuje
        Me.OnHelpRequested(New HelpEventArgs(New Point(0, 0)))
    End Sub

    Protected Overridable Sub HelpRequest(sender As Object, hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        mod9.Napoveda("")
    End Sub

    Private Sub lnkHistorieZaznam_CLicked() Handles panCudliky.historieZaznamClicked
        Dim c As Type = Me.GetType
        Dim obj As BaseBusiness = Nothing

        Try
            ' Reads a non-public instance field named "tatoEntita" (case ignored) on the runtime
            ' form type. A form without that field makes the cast fail, and the method exits
            ' showing an error only inside the IDE.
            obj = CType(c.GetField("tatoEntita", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase).GetValue(Me), BaseBusiness)
        Catch ex As Exception
            If IsIDE() Then
                ChyboveHlaseni(ex.Message)
            End If
            Exit Sub
        End Try
        obj.ZobrazHistoriiZaznamu()
    End Sub


    Public Sub NastavReadOnly(ByVal control As Windows.Forms.Control, ByVal prava As UzivatelPrava)
        'metoda nastavuje read only resp. enabled pro všechny textboxy, v daném kontejneru - TextBox.Readonly
        Dim ReadOnlyVal As Boolean
        Dim AllowOperations As Boolean
        ' Any value outside these three cases leaves both flags False. Text boxes then stay
        ' editable while the other inputs are disabled.
        Select Case prava
            Case UzivatelPrava.READ_ONLY
                ReadOnlyVal = True
                AllowOperations = False
            Case UzivatelPrava.READ_WRITE
                ReadOnlyVal = False : AllowOperations = True
            Case UzivatelPrava.VOID
                ReadOnlyVal = True : AllowOperations = False
        End Select
        If TypeOf control Is TextBox Then
            DirectCast(control, TextBox).ReadOnly = ReadOnlyVal
        ElseIf TypeOf control Is Button Then
            Dim button As Button = DirectCast(control, Button)
            ' Like patterns with * wildcards. A matching button keeps its current Enabled state.
            For Each format As String In Me.ignoreButtonFormats
                If button.Text Like format Then
                    Exit Sub
                End If
            Next
            button.Enabled = AllowOperations

        ElseIf TypeOf control Is SimpleButton Then
            Dim button As SimpleButton = DirectCast(control, SimpleButton)
            For Each format As String In Me.ignoreButtonFormats
                If button.Text Like format Then
                    Exit Sub
                End If
            Next
            button.Enabled = AllowOperations
        ElseIf TypeOf control Is ComboBox Then
            DirectCast(control, ComboBox).Enabled = AllowOperations
        ElseIf TypeOf control Is CheckEdit Then
            DirectCast(control, CheckEdit).Enabled = AllowOperations
        ElseIf TypeOf control Is System.Windows.Forms.CheckBox Then
            DirectCast(control, System.Windows.Forms.CheckBox).Enabled = AllowOperations
        ElseIf TypeOf control Is System.Windows.Forms.RadioButton Then
            DirectCast(control, System.Windows.Forms.RadioButton).Enabled = AllowOperations
        ElseIf TypeOf control Is NumericUpDown Then
            DirectCast(control, NumericUpDown).Enabled = AllowOperations
        ElseIf TypeOf control Is DateTimePicker Then
            DirectCast(control, DateTimePicker).Enabled = AllowOperations
        ElseIf TypeOf control Is LookUpEdit Then
            DirectCast(control, LookUpEdit).Enabled = AllowOperations
        ElseIf TypeOf control Is DateEdit Then
            DirectCast(control, DateEdit).Enabled = AllowOperations
        ElseIf TypeOf control Is CheckedListBoxControl Then
            DirectCast(control, CheckedListBoxControl).Enabled = AllowOperations
        ElseIf TypeOf control Is DevExpress.XtraGrid.GridControl Then
            Dim grid As DevExpress.XtraGrid.GridControl = DirectCast(control, DevExpress.XtraGrid.GridControl)
            ' Only the first view is checked. A GridView becomes read-only but stays scrollable.
            ' Any other view, or no view, disables the whole grid.
            If grid.ViewCollection.Count > 0 Then
                Dim view As DevExpress.XtraGrid.Views.Base.BaseView = grid.Views(0)
                If TypeOf (view) Is DevExpress.XtraGrid.Views.Grid.GridView Then
                    Dim gridView As DevExpress.XtraGrid.Views.Grid.GridView = CType(view, DevExpress.XtraGrid.Views.Grid.GridView)
                    gridView.OptionsBehavior.ReadOnly = ReadOnlyVal
                Else
                    grid.Enabled = AllowOperations
                End If
            Else
                grid.Enabled = AllowOperations
            End If
        ElseIf TypeOf control Is DataGridView Then 'konec dev express prvku

            DirectCast(control, DataGridView).ReadOnly = ReadOnlyVal
            'nedelešu tohle něco ničí ( možná checy1 a radcio) - neprecházej tyto kontejnery můj příteli
        ElseIf TypeOf control Is System.Windows.Forms.ContainerControl Then
            ''nemusim polevat v urovni container control: naposlecdy jsou to strany, v nich nehledat textboxy...
            For Each child As Windows.Forms.Control In DirectCast(control, System.Windows.Forms.ContainerControl).Controls
                NastavReadOnly(child, prava)
            Next
        ElseIf TypeOf control Is GroupBox Then
            For Each child As Windows.Forms.Control In DirectCast(control, GroupBox).Controls
                NastavReadOnly(child, prava)
            Next
        ElseIf TypeOf control Is ScrollableControl Then
            For Each child As Windows.Forms.Control In DirectCast(control, ScrollableControl).Controls
                NastavReadOnly(child, prava)
            Next
        ElseIf TypeOf control Is TabControl Then
            ' Each TabPage is a ScrollableControl, so the recursion reaches its children.
            For Each child As Windows.Forms.Control In DirectCast(control, TabControl).TabPages
                NastavReadOnly(child, prava)
            Next
        End If
    End Sub

    Protected Friend Sub DisableControls()
        ' Only direct children of the form are affected, not text boxes nested in panels or
        ' groups.
        For Each ctr As Object In Me.Controls
            If TypeOf ctr Is TextBox Then _
            DirectCast(ctr, TextBox).Enabled = False
        Next
    End Sub
    Protected Sub enableControls(ByVal enable As Boolean)
        ' This includes panCudliky, so passing False also disables OK, Cancel and Help.
        For Each ctr As Control In Me.Controls
            ctr.Enabled = enable
        Next
    End Sub

    Private Sub frmBasicEdit_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        ' Works for keys pressed in child controls because the designer sets KeyPreview = True.
        ' Exit Sub keeps Ctrl+Enter from also running the Escape check.
        If e.Control AndAlso e.KeyCode = Keys.Enter Then
            panCudliky_okClicked()
            Exit Sub
        End If
        If e.KeyCode = Keys.Escape Then
            ' Button2 makes No the default answer, so pressing Enter does not discard changes.
            If MessageBox.Show(Me, "Opravdu chcete zavřít okno bez uložení změn?", AplikaceVerze, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2, MessageBoxOptions.RightAlign) = DialogResult.Yes Then
                panCudliky_cancelClicked()
            End If
        End If
    End Sub
End Class
