' Serves as a menu for correcting a test: each of four buttons builds a fresh dialog form and
' shows it modally, and a fifth button closes this form.
Option Explicit On

Imports System.Data.OleDb


Public Class frmTest

    '  Program za ispravljanje Testa

    Dim conn As OleDbConnection
    Dim conn2 As OleDbConnection
    Dim Adapter As New OleDbDataAdapter

    Private Const PutDoBaze As String = "L.mdb"
    ' varijable koje cu koristiti kroz program:
    Private nBrojTesta As Integer


    Private Sub btnTkraj_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnTkraj.Click
        Me.Close()
    End Sub

    Private Sub btnTpsp_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles btnTpsp.Click
        ' U ovoj odredbi se razasilje ispravak psp - a
        Dim frmTpsp As New frmTBrojPSP
        ' ShowDialog blocks until the dialog closes, so this form can't be used meanwhile and only
        ' one correction dialog runs at a time from here.
        frmTpsp.ShowDialog()
    End Sub

    Private Sub btnTa_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnTa.Click
        ' U ovoj odredbi se razasilje ispravak A 
        Dim frmTa As New frmTBrojA
        frmTa.ShowDialog()
    End Sub

    Private Sub btnTb_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnTb.Click
        ' A new instance is built on every click, so nothing entered in an earlier dialog carries
        ' over.
        Dim frmTb As New frmTBrojB
        frmTb.ShowDialog()
    End Sub

    Private Sub btnTcd_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnTcd.Click
        Dim frmTcd As New frmTBrojC
        frmTcd.ShowDialog()
    End Sub

End Class
