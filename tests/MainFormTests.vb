Imports System.IO
Imports System.Reflection

''' <summary>
''' One test a job of the class generator, through MainForm as the program joins it,
''' then the rules that generating a class rests on.
''' </summary>
Public Class MainFormTests

    Private Shared ReadOnly Documents As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)

    ''' <summary>Clicks the button, closes each message box it opens and returns their texts.</summary>
    Private Shared Function ClickClosingMessages(ByVal button As Button) As List(Of String)
        Dim messages As New List(Of String)
        Using closer As New Timer With {.Interval = 50}
            AddHandler closer.Tick, Sub()
                                        For Each box As Form In Application.OpenForms.OfType(Of Form)().Where(Function(f) Not TypeOf f Is MainForm).ToList()
                                            Dim text As FieldInfo = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                            messages.Add(If(text Is Nothing, box.Text, CStr(text.GetValue(box))))
                                            box.Close()
                                        Next
                                    End Sub
            closer.Start()
            button.PerformClick()
        End Using
        Return messages
    End Function

    ''' <summary>Edits a cell of the first row as the user does: enter it, change it, leave it.</summary>
    Private Shared Sub EditCell(ByVal grid As DataGridView, ByVal column As Integer, ByVal value As Object)
        grid.CurrentCell = grid.Rows(0).Cells(column)
        If grid.EditingControl Is Nothing Then
            CType(grid.CurrentCell, IDataGridViewEditingCell).EditingCellFormattedValue = value
        Else
            grid.EditingControl.Text = CStr(value)
        End If
        grid.EndEdit()
    End Sub

    ''' <summary>Generates the class with the given options; returns the file's text, tabs left out and each line break as "|".</summary>
    Private Shared Function Generate(ByVal form As MainForm, ByVal className As String, ByVal prefixM As Boolean, ByVal openFile As Boolean,
                                     ByRef messages As List(Of String)) As String
        form.ClassNameTextBox.Text = className
        form.mRadioButton.Checked = prefixM
        form._RadioButton.Checked = Not prefixM
        form.OpenFileCheckBox.Checked = openFile
        Dim fileFullPath As String = Path.Combine(Documents, className & ".vb")
        Try
            messages = ClickClosingMessages(form.GenerateClassButton)
            Return File.ReadAllText(fileFullPath).Replace(vbTab, "").Replace(Environment.NewLine, "|")
        Finally
            File.Delete(fileFullPath)
        End Try
    End Function

    <Fact>
    Public Sub Start_OpensMainFormFromSettingsWithFirstRow()
        GeradorClassesVBNET.My.MySettings.Default.Prefix = "_"
        GeradorClassesVBNET.My.MySettings.Default.OpenFile = True
        Dim seen As New List(Of Object)
        Using looker As New Timer With {.Interval = 100}
            AddHandler looker.Tick, Sub()
                                        looker.Stop()
                                        Dim form As MainForm = Application.OpenForms.OfType(Of MainForm)().Single()
                                        Dim dataTypes As DataGridViewComboBoxColumn = form.DataTypeDataGridViewComboBoxColumn
                                        seen.AddRange({form.Text, form.ClassNameTextBox.Text, form._RadioButton.Checked, form.OpenFileCheckBox.Checked,
                                                       CType(dataTypes.DataSource, List(Of String)).Count, dataTypes.DefaultCellStyle.NullValue,
                                                       form.PropertiesDataGridView.Rows.Count, form.PropertiesDataGridView.Rows(0).Cells(0).Value,
                                                       form.AddNewButton.Image IsNot Nothing AndAlso form.DeleteButton.Image IsNot Nothing AndAlso form.GenerateClassButton.Image IsNot Nothing})
                                        form.Close()
                                    End Sub
            looker.Start()
            GetType(MainForm).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        End Using
        Assert.Equal(New Object() {"Gerador de Classes VB .NET", "Class1", True, True, 20, "String", 1, "Property1", True}, seen)
    End Sub

    <Fact>
    Public Sub AddNew_NamesEachNewRowInTurn()
        Using form As New MainForm
            form.Show()
            form.AddNewButton.PerformClick()
            form.AddNewButton.PerformClick()
            Assert.Equal({"Property1", "Property2", "Property3"},
                         form.PropertiesDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(row) CStr(row.Cells(0).Value)))
        End Using
    End Sub

    <Fact>
    Public Sub Delete_RemovesTheCurrentRowAndDoesNothingWithNoRow()
        Using form As New MainForm
            form.Show()
            form.AddNewButton.PerformClick()
            form.PropertiesDataGridView.CurrentCell = form.PropertiesDataGridView.Rows(1).Cells(0)
            form.DeleteButton.PerformClick()
            Assert.Equal("Property1", CStr(form.PropertiesDataGridView.Rows.Cast(Of DataGridViewRow)().Single().Cells(0).Value))
            form.DeleteButton.PerformClick()
            form.DeleteButton.PerformClick()
            Assert.Equal(0, form.PropertiesDataGridView.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub Edit_SetsTheRowAndTickingOneFlagClearsItsOpposite()
        Using form As New MainForm
            form.Show()
            Dim grid As DataGridView = form.PropertiesDataGridView
            Dim row As MemberVariable = CType(grid.Rows(0).DataBoundItem, MemberVariable)
            EditCell(grid, 0, "Codigo")
            EditCell(grid, 1, "Integer")
            Assert.Equal({"Codigo", "Integer"}, {row.Name, row.DataType})

            EditCell(grid, 2, True)
            EditCell(grid, 3, True)
            Assert.Equal({False, True}, {row.IsReadOnly, row.IsWriteOnly})
            EditCell(grid, 2, True)
            Assert.Equal({True, False}, {row.IsReadOnly, row.IsWriteOnly})

            EditCell(grid, 4, True)
            EditCell(grid, 5, True)
            Assert.Equal({False, True}, {row.IsArray, row.IsList})
            EditCell(grid, 4, True)
            Assert.Equal({True, False}, {row.IsArray, row.IsList})
        End Using
    End Sub

    <Fact>
    Public Sub Generate_WritesTheClassIntoMyDocumentsAndGivesThePath()
        Using form As New MainForm
            form.Show()
            Dim messages As List(Of String) = Nothing
            Dim code As String = Generate(form, "ClasseGerada", True, False, messages)

            Assert.Equal({String.Format("O arquivo da classe foi gerado e salvo em  '{0}'.", Path.Combine(Documents, "ClasseGerada.vb"))}, messages)
            Assert.StartsWith("'------------------------------------------------------------|' <auto-generated>|", code)
            Assert.EndsWith("|Option Strict On|Option Explicit On||Public Class ClasseGerada||#Region "" Private Variables ""||Private mProperty1 As String||#End Region||" &
                            "Public Property Property1() As String|Get|Return mProperty1|End Get|Set(ByVal value As String)|mProperty1 = value|End Set|End Property||End Class", code)
        End Using
    End Sub

    <Fact>
    Public Sub Generate_WithoutClassNameWarnsAndWritesNothing()
        Using form As New MainForm
            form.Show()
            Dim before As String() = Directory.GetFiles(Documents)
            form.ClassNameTextBox.Text = "   "
            Assert.Equal({"Informe o nome da classe."}, ClickClosingMessages(form.GenerateClassButton))
            Assert.Equal(before, Directory.GetFiles(Documents))
        End Using
    End Sub

    <Fact>
    Public Sub Generate_FollowsEachRowsPrefixFlagsAndType()
        Using form As New MainForm
            form.Show()
            For i As Integer = 1 To 4
                form.AddNewButton.PerformClick()
            Next
            Dim rows As List(Of MemberVariable) = form.MemberVariableBindingSource.List.Cast(Of MemberVariable)().ToList()
            rows(0).Name = "  "
            rows(1).Name = "Itens" : rows(1).DataType = "Integer" : rows(1).IsList = True
            rows(2).Name = "Valores" : rows(2).DataType = "Double" : rows(2).IsArray = True
            rows(3).Name = "Codigo" : rows(3).IsReadOnly = True
            rows(4).Name = "Senha" : rows(4).IsWriteOnly = True
            Dim code As String = Generate(form, "ClasseRegras", False, False, Nothing)

            Assert.Equal(4, form.PropertiesDataGridView.Rows.Count)
            Assert.Contains("|Option Explicit On||Imports System.Collections.Generic||Public Class ClasseRegras||#Region "" Private Variables ""||" &
                            "Private _itens As List(Of Integer)|Private _valores As Double()|Private _codigo As String|Private _senha As String||#End Region||" &
                            "Public Property Itens() As List(Of Integer)|", code)
            Assert.Contains("|Public Property Valores() As Double()|Get|Return _valores|End Get|Set(ByVal value As Double())|", code)
            Assert.Contains("|Public ReadOnly Property Codigo() As String|Get|Return _codigo|End Get|End Property|", code)
            Assert.Contains("|Public WriteOnly Property Senha() As String|Set(ByVal value As String)|_senha = value|End Set|End Property|", code)
        End Using
    End Sub

    <Fact>
    Public Sub Generate_HandsTheFileToNotepadWithoutError()
        Dim stubs As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs"))
        Environment.SetEnvironmentVariable("PATH", stubs & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Using form As New MainForm
            form.Show()
            Dim messages As List(Of String) = Nothing
            Generate(form, "ClasseAberta", True, True, messages)
            Assert.Equal(1, messages.Count)
            Assert.StartsWith("O arquivo da classe foi gerado", messages(0))
        End Using
    End Sub

    <Fact>
    Public Sub Close_SavesTheOptionsThatTheNextStartShows()
        GeradorClassesVBNET.My.MySettings.Default.Reset()
        Using form As New MainForm
            form.Show()
            form._RadioButton.Checked = True
            form.OpenFileCheckBox.Checked = False
            form.Close()
        End Using
        GeradorClassesVBNET.My.MySettings.Default.Reload()
        Using form As New MainForm
            form.Show()
            Assert.Equal({True, False}, {form._RadioButton.Checked, form.OpenFileCheckBox.Checked})
        End Using
    End Sub
End Class
