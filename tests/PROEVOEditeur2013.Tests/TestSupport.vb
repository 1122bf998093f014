Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms

' What the test classes share. The program's modules, controls and tables are Friend, hence the
' reflection; the boxes and file dialogs a job opens are answered by a timer. The tests of a class
' share one process and the program's globals, so a class that drives the program inherits
' KeepsProgramState.
Friend Module TestSupport

    Friend ReadOnly Program As Assembly = GetType(PROEVOEditeur2013.Main_2013_Form).Assembly
    Friend Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic

    Friend Function ModuleValue(ByVal moduleName As String, ByVal name As String) As Object
        Return Program.GetType("PROEVOEditeur2013." & moduleName, True).GetField(name, Flags).GetValue(Nothing)
    End Function

    Friend Sub SetModuleValue(ByVal moduleName As String, ByVal name As String, ByVal value As Object)
        Program.GetType("PROEVOEditeur2013." & moduleName, True).GetField(name, Flags).SetValue(Nothing, value)
    End Sub

    ''' <summary>A setting of Parametres_Generaux, the editor-wide state.</summary>
    Friend Function Setting(ByVal name As String) As Object
        Return ModuleValue("Parametres_Generaux", name)
    End Function

    Friend Sub SetSetting(ByVal name As String, ByVal value As Object)
        SetModuleValue("Parametres_Generaux", name, value)
    End Sub

    Friend Function CallModule(ByVal moduleName As String, ByVal method As String, ByVal ParamArray args() As Object) As Object
        Return Program.GetType("PROEVOEditeur2013." & moduleName, True).GetMethod(method, Flags).Invoke(Nothing, args)
    End Function

    ''' <summary>A Friend control or table of a form (WithEvents fields are properties).</summary>
    Friend Function Member(ByVal owner As Object, ByVal name As String) As Object
        Dim p As PropertyInfo = owner.GetType().GetProperty(name, Flags)
        Return If(p IsNot Nothing, p.GetValue(owner), owner.GetType().GetField(name, Flags).GetValue(owner))
    End Function

    ''' <summary>A main window registered as Main_Form, as its Load does, without showing it.</summary>
    Friend Function StartMain() As PROEVOEditeur2013.Main_2013_Form
        Dim main As New PROEVOEditeur2013.Main_2013_Form
        SetModuleValue("Parametres_Generaux", "Main_Form", main)
        Return main
    End Function

    ''' <summary>Adds a row with every cell set as a reader leaves it (numbers 0, flags False, texts
    ''' empty), then the given column/value pairs.</summary>
    Friend Function AddRow(ByVal table As Object, ByVal ParamArray values() As Object) As DataRow
        Dim t As DataTable = CType(table, DataTable)
        Dim row As DataRow = t.NewRow()
        For Each c As DataColumn In t.Columns
            row(c) = If(c.DataType Is GetType(Boolean), CObj(False), If(c.DataType Is GetType(String), CObj(""), Convert.ChangeType(0, c.DataType)))
        Next
        For i As Integer = 0 To values.Length - 1 Step 2
            row(CStr(values(i))) = values(i + 1)
        Next
        t.Rows.Add(row)
        Return row
    End Function

    Friend Function TempFolder() As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(path)
        Return path
    End Function

    ''' <summary>Answers the modal dialogs a job opens: a file dialog gets the next of fileNames (the
    ''' last one answers every further dialog) and its Save/Open button; any other box is closed with
    ''' answer, after its text fields are kept in texts (when given).</summary>
    Friend Function Answering(ByVal answer As DialogResult, ByVal texts As List(Of String), ByVal ParamArray fileNames() As String) As Timer
        Dim queue As New Queue(Of String)(fileNames)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                   If Not f.Modal Then Continue For
                                   Dim name = f.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                                   If name Is Nothing Then
                                       If texts IsNot Nothing Then
                                           For Each field In f.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic).Where(Function(x) x.FieldType Is GetType(String))
                                               texts.Add(CStr(field.GetValue(f)))
                                           Next
                                       End If
                                       f.DialogResult = answer
                                   Else
                                       name.Text = If(queue.Count > 1, queue.Dequeue(), queue.Peek())
                                       f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
                                   End If
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

End Module

''' <summary>Base of the test classes that drive the program: the fields of its modules (edit mode,
''' paths, Main_Form, src, ...) are kept as a test finds them and put back when it ends, so what one
''' test sets is not found by the next.</summary>
Public MustInherit Class KeepsProgramState
    Implements IDisposable

    Private Shared ReadOnly Fields As FieldInfo() = Program.GetTypes().
        Where(Function(t) t.Namespace = "PROEVOEditeur2013" AndAlso t.IsDefined(GetType(Microsoft.VisualBasic.CompilerServices.StandardModuleAttribute), False)).
        SelectMany(Function(t) t.GetFields(BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic)).
        Where(Function(f) Not f.IsInitOnly AndAlso Not f.IsLiteral).ToArray()
    Private ReadOnly saved As Object() = Fields.Select(Function(f) f.GetValue(Nothing)).ToArray()

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        For i As Integer = 0 To Fields.Length - 1
            Fields(i).SetValue(Nothing, saved(i))
        Next
    End Sub

End Class
