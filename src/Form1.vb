' Partial form whose constructor builds the designer controls, runs 生成直选全集 and 生成组选全集, then sets
' 启动标识; Dispose frees the component container before the base form.
Imports System
Imports System.Management
Imports System.Security.Cryptography
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Windows.Forms.Control
Imports System.Collections.Generic
Imports x = updt
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend cx As New x.Class1

#Region "--------高频----------"

    Dim lst大底统计期号 As List(Of String) = New List(Of String)
    Dim lst每组交集 As List(Of String()) = New List(Of String())
    Dim lst计划历史 As List(Of String) = New List(Of String)
    Dim 粘贴大底数 As Integer = 0
    Dim list2 As New List(Of Integer)

#End Region

    ''' <summary>
    ''' 启动标识 becomes True only after InitializeComponent and both generators have returned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        生成直选全集() : 生成组选全集()
        启动标识 = True
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base form dispose even if freeing the components throws.
        Try
            ' Components are freed only on explicit disposal, and only when the container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
