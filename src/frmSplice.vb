Imports System.Math
Partial Public Class frmSplice
    Inherits System.Windows.Forms.Form

    '-------------------------------------------------------------------------------------------------------------'
    'Customers SQL Connection
    Private SQL As New SQLDB2LocalDB
    'Function Interfaces
    Private ifRP As IRetrieveProperties = New RetrievePropertiesXML
    'LSD = Left Side Data, all the input data for designing
    Private LSD As DataStructures.HProfile = New DataStructures.HProfile
    ''' <summary>
    ''' Right side data, kept apart from LSD so each side is set on its own.
    ''' </summary>
    Private RSD As DataStructures.HProfile = New DataStructures.HProfile
    'All the material data to get passed throughout.
    Private MatLS As DataStructures.MaterialData = New DataStructures.MaterialData
    Private MatRS As DataStructures.MaterialData = New DataStructures.MaterialData
    Private MatFP As DataStructures.MaterialData = New DataStructures.MaterialData
    Private MatWP As DataStructures.MaterialData = New DataStructures.MaterialData
    'Calculated Bolts
    Private BoltFPLS As DataStructures.BoltData = New DataStructures.BoltData
    Private BoltWPLS As DataStructures.BoltData = New DataStructures.BoltData
    Private BoltFPRS As DataStructures.BoltData = New DataStructures.BoltData
    Private BoltWPRS As DataStructures.BoltData = New DataStructures.BoltData

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' InitializeComponent must run before any control is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False the call comes from the finalizer, so managed components
            ' must not be touched, and components stays Nothing if the designer added none.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Base cleanup sits in Finally so the form's own handles are still released if
            ' disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
