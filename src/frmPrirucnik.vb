' Works as a menu form. Each button's Click handler creates a new instance of another form and
' shows it modally with ShowDialog, and the exit button closes the menu itself. The handlers are
' bound through their Handles clauses and keep no shared state. Because every click builds a fresh
' dialog, nothing from one viewing carries over to the next, and the menu stays blocked while a
' dialog is open.
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports Microsoft.VisualBasic


Public Class frmPrirucnik
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' The handlers below are bound with Handles clauses, so they fire only after the setup call
    ''' has created the controls. That call must stay in the constructor, after the base constructor
    ''' runs.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region


#Region " (Private) Control Event Handlers "


    Private Sub btnPrikazi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try


        Catch ex As Exception
            MsgBox("Ne postoji Prirucnik! Greška u instalaciji programa!", MsgBoxStyle.Critical, "plavo L")
        End Try
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        ' Closing here ends the menu. Any dialog opened from it has already been dismissed,
        ' because ShowDialog does not return until its form closes.
        Me.Close()
    End Sub

    Private Sub btnPojmovi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPojmovi.Click
        ' Every handler in this region follows this pattern: create a new form instance, then call
        ' ShowDialog, which blocks this handler until the user closes that form.
        Dim FormPojmovi = New frmPriPojmovi
        FormPojmovi.ShowDialog()
    End Sub

    Private Sub btnPravila_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPravila.Click
        Dim FormPravila = New frmPriPravila
        FormPravila.ShowDialog()
    End Sub

    Private Sub btnPrva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrva.Click
        Dim FormPrva = New frmPriPrva
        FormPrva.ShowDialog()
    End Sub

    Private Sub btnZakon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZakon.Click
        Dim FormZakon = New frmPriZakon
        FormZakon.ShowDialog()
    End Sub

    Private Sub btnUredjaji_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUredjaji.Click
        Dim FormUredjaji = New frmPriUredjaj
        FormUredjaji.ShowDialog()
    End Sub

    Private Sub btnLekcije_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLekcije.Click
        Dim FormLekcije = New frmPriLekcije
        FormLekcije.ShowDialog()
    End Sub

    Private Sub btnZOpasnost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZOpasnost.Click
        Dim FormZOpasnost = New frmPriZOpasnost
        FormZOpasnost.ShowDialog()
    End Sub

    Private Sub btnZZabrane_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZZabrane.Click
        Dim FormZZabrane = New frmPriZZabrane
        FormZZabrane.ShowDialog()
    End Sub

    Private Sub btnZObavesti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZObavesti.Click
        Dim FormZObavesti = New frmPriZObavest
        FormZObavesti.ShowDialog()
    End Sub

    Private Sub btnZDopunske_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZDopunske.Click
        Dim FormZDopunske = New frmPriZDopunski
        FormZDopunske.ShowDialog()
    End Sub

    Private Sub btnZSvetlosni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZSvetlosni.Click
        Dim FormZSvetlosni = New frmPriSemafor
        FormZSvetlosni.ShowDialog()
    End Sub

    Private Sub btnPolicajac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPolicajac.Click
        Dim FormPolicajac = New frmPriSaobracajac
        FormPolicajac.ShowDialog()
    End Sub

    Private Sub btnKolovoz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKolovoz.Click
        ' The local variable is the only reference this handler keeps, so nothing from an earlier
        ' dialog instance is reused on a later click.
        Dim FormKolovoz = New frmPriKolovoz
        FormKolovoz.ShowDialog()
    End Sub

    Private Sub btnOprema_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOprema.Click
        ' To add another menu entry, add another handler of this shape, with its own Handles
        ' clause naming the new button.
        Dim FormOprema = New frmPriOstalo
        FormOprema.ShowDialog()
    End Sub

#End Region


End Class
