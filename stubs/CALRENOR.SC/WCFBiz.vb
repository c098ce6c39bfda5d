' Stand-in for the maker's service client (CALRENOR.SC.WCF): calls the business server replacement (CALRENOR.Biz) in-process.
Imports System.Reflection
Imports System.Threading

Namespace CALRENOR.SC.WCF
    Public Class WCFBiz
        Public Shared ReadOnly Property Instance As New WCFBiz

        ' Runs className.methodName on a new instance of the CALRENOR.Biz class. args: a DataSet (the single parameter)
        ' or an Object() spread into the parameters. A server exception is rethrown with its message.
        Public Function MethodCall(className As String, methodName As String, args As Object, flag As Boolean) As DataSet
            Dim reply = Invoke(className, methodName, args)
            Dim kvp = reply.Tables("KEY_VALUE_PAIRS")
            If reply.ExtendedProperties.ContainsKey("Exception") Then Throw New Exception(kvp.Rows(0)("StatusMessage").ToString())
            Return reply
        End Function

        ' The same call; the handler runs later on the UI thread (posted to the WinForms SynchronizationContext) with
        ' e.Result, or at once where the thread has none (e.g. under a test runner's context). A server exception
        ' arrives as a reply with Status "ERROR" and StatusMessage = the message.
        Public Sub MethodCallAsync(className As String, methodName As String, args As Object, handler As EventHandler(Of SRBiz.MethodCallCompletedEventArgs))
            Dim e As New SRBiz.MethodCallCompletedEventArgs(Invoke(className, methodName, args))
            Dim ctx = SynchronizationContext.Current
            If TypeOf ctx Is WindowsFormsSynchronizationContext Then
                ctx.Post(Sub(state) handler(Me, e), Nothing)
            Else
                handler(Me, e)
            End If
        End Sub

        Private Function Invoke(className As String, methodName As String, args As Object) As DataSet
            Try
                Dim t = GetType(CALRENOR.Biz.CodeService).Assembly.GetType(className, True)
                Dim target = Activator.CreateInstance(t)
                Dim values As Object() = If(TypeOf args Is Object(), CType(args, Object()), New Object() {args})
                Return CType(CallByName(target, methodName, CallType.Method, values), DataSet)
            Catch ex As Exception
                Dim inner = ex
                While TypeOf inner Is TargetInvocationException AndAlso inner.InnerException IsNot Nothing
                    inner = inner.InnerException
                End While
                Dim ds As New DataSet
                Dim kvp = ds.Tables.Add("KEY_VALUE_PAIRS")
                kvp.Columns.Add("Status") : kvp.Columns.Add("StatusMessage") : kvp.Columns.Add("ReturnCode")
                kvp.Rows.Add("ERROR", inner.Message, "")
                ds.ExtendedProperties("Exception") = True
                Return ds
            End Try
        End Function
    End Class
End Namespace

Namespace CALRENOR.SC.WCF.SRBiz
    Public Class MethodCallCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        Public ReadOnly Property Result As DataSet
        ' The in-process call has no transport, so Error is always Nothing.
        Public Sub New(result As DataSet)
            MyBase.New(Nothing, False, Nothing)
            Me.Result = result
        End Sub
    End Class
End Namespace
