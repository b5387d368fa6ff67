' Declares a Windows Forms form's controls and private state, with a constructor that builds the
' controls and a Dispose override that releases them. WithEvents fields let handlers attach
' through Handles clauses.
Imports System
Imports System.IO.Ports
Imports System.IO.MemoryStream
Imports System.Threading
Imports System.Timers
Imports System.Diagnostics
Imports System.Object

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Required designer variable.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents IgnAnglePoint11Map2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents IgnRpmPoint11Map2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents ShiftKillTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ShiftLight As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents PowerJetOffRpm As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents PowerJetOnRpm As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents IgnMapSw As System.Windows.Forms.CheckBox

    Dim strFilename As String = ""
    Private data As UInteger
    Private bW As UInteger
    Private cnt As Byte = 0
    ''' <summary>
    ''' In Visual Basic the bound 256 is the upper index, so this buffer holds 257 bytes, indices 0
    ''' through 256.
    ''' </summary>
    Private rxData(256) As Byte
    Private rxSize As UInteger
    Private txSize As UInteger
    Private ftStatus As Byte

    Private ConnectTimerCnt As Byte

    ''' <summary>
    ''' InitializeComponent must run first so the WithEvents control fields are assigned before any
    ''' other code touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Clean up any resources being used.
    ''' </summary>
    ''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Only a managed dispose, with disposing True, releases the container, and the Nothing
            ' check skips this when no container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally ensures the base Form cleanup runs even if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
