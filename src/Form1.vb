' Holds the main window's lookup lists and counters; the constructor runs InitializeComponent, and
' Dispose releases the component container before the base form cleans up.
Imports System.Security.Cryptography
Imports System.Net.Sockets
Imports System.Math
Imports System.Security.AccessControl

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend Updater As New UpdateHelper
    Dim 粘贴大底数 As Integer = 0
    Dim list2 As New List(Of Integer)
    Dim lst计划历史 As New List(Of String)

    ''' <summary>
    ''' 每组期号交集，用于检索历史
    ''' </summary>
    ''' <remarks></remarks>
    Dim lst每组交集 As New List(Of String())
    Dim lst大底统计期号 As New List(Of String)

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base form's disposal run even if releasing the container throws.
        Try
            ' Skipped during finalizer-driven disposal or when no container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
