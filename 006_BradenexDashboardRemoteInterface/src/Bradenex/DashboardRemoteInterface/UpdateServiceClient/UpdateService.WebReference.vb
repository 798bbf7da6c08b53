' Declares the handler signatures for completion events of asynchronous update-service calls, one
' delegate per operation, each receiving the sender and an argument object that carries that
' call's outcome. Option Strict Off allows implicit narrowing conversions and late binding in this
' file, while Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports Bradenex.DashboardRemoteInterface.WebDataPortal
Imports System
Imports System.ComponentModel

Namespace Global.Bradenex.DashboardRemoteInterface.UpdateServiceClient

    ''' <summary>
    ''' Handlers bound to this signature receive AuthenticateCompletedEventArgs, so any attached
    ''' method must take exactly that argument type, not the base class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub AuthenticateCompletedEventHandler(ByVal sender As Object, ByVal e As AuthenticateCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub ClientInfoCompletedEventHandler(ByVal sender As Object, ByVal e As ClientInfoCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub ClientVersionCompletedEventHandler(ByVal sender As Object, ByVal e As ClientVersionCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub GetDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub GetManifestCompletedEventHandler(ByVal sender As Object, ByVal e As GetManifestCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub GetVersionCompletedEventHandler(ByVal sender As Object, ByVal e As GetVersionCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub HelloCompletedEventHandler(ByVal sender As Object, ByVal e As HelloCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub HelloWorldCompletedEventHandler(ByVal sender As Object, ByVal e As HelloWorldCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub SessionFinishedCompletedEventHandler(ByVal sender As Object, ByVal e As SessionFinishedCompletedEventArgs)

    ''' <summary>
    ''' Unlike the other delegates here, which take operation-specific argument types, this one
    ''' takes the base AsyncCompletedEventArgs, so its handler gets only Error, Cancelled and
    ''' UserState and no result value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub TransferFailedCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    ''' <summary>
    ''' Despite the similar name, this has its own argument type, so a TransferFailed handler cannot
    ''' be attached here unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub TransferFailedStatusCompletedEventHandler(ByVal sender As Object, ByVal e As TransferFailedStatusCompletedEventArgs)
End Namespace
