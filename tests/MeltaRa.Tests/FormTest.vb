Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests: each starts with no Addresses folder under the scratch Documents, drives the
''' program's own default form instances and closes every open form at its end.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly Addresses As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "MeltaRa", "Addresses")
    Friend ReadOnly Forms As MeltaRa.My.MyProject.MyForms = MeltaRa.My.MyProject.Forms

    Protected Sub New()
        If Directory.Exists(Addresses) Then Directory.Delete(Addresses, True)
    End Sub

    Protected Function Start() As MeltaRa.Main
        Forms.Main.Show()
        Application.DoEvents()
        Return Forms.Main
    End Function

    ''' <summary>Raises a protected On... event method, as a click or a press on the control would.</summary>
    Protected Shared Sub Raise(ByVal target As Object, ByVal method As String, Optional ByVal e As EventArgs = Nothing)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>Runs the message loop until the condition holds or two seconds pass.</summary>
    Protected Shared Sub PumpUntil(ByVal done As Func(Of Boolean))
        Dim until = Date.Now.AddSeconds(2)
        Do Until done() OrElse Date.Now > until
            Application.DoEvents()
        Loop
    End Sub

    Protected Shared Function IsOpen(Of T As Form)() As Boolean
        Return Application.OpenForms.OfType(Of T)().Any()
    End Function

    ''' <summary>The fourteen boxes of the Add form in the order of their field files.</summary>
    Protected Shared Function Boxes(ByVal f As MeltaRa.Addaddress) As TextBox()
        Return {f.txtname1, f.txtname2, f.txtname3, f.txtadd1, f.txtadd2, f.txtadd3, f.txtadd4, f.txtpostcode, f.txthomephone, f.txtworkphone, f.txtmobphone, f.txtemail, f.txtwebsite, f.txtother}
    End Function

    Protected Shared ReadOnly FieldFiles As String() = {"name1", "name2", "name3", "add1", "add2", "add3", "add4", "postcode", "homephone", "workphone", "mobphone", "email", "website", "other"}

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            f.Close()
        Next
    End Sub
End Class
