Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSAA

    ''' <summary>
    ''' Handler shape for the loginCms completion event; the outcome arrives in
    ''' loginCmsCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0")> _
    Public Delegate Sub loginCmsCompletedEventHandler(ByVal sender As Object, ByVal e As loginCmsCompletedEventArgs)

    ''' <summary>
    ''' Carries the outcome of an asynchronous loginCms call to loginCmsCompletedEventHandler
    ''' subscribers: the constructor stores the raw results beside the base class's error,
    ''' cancellation and user state, and Result returns the first element once the call is confirmed
    ''' to have succeeded.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1055.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class loginCmsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Raw values returned by the service call. Only index 0 is ever read.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the error and cancellation flags that Result checks later.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' Throws when the call failed or was cancelled, before the results array is
                ' touched.
                Me.RaiseExceptionIfNecessary
                ' Converts the first result to the returned string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

End Namespace
