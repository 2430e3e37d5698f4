Imports System.Drawing.Drawing2D
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list, Timer1 among them.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base class releases the window handle even if disposing
        ' the component container throws.
        Try
            ' disposing is True only on an explicit Dispose call, not during finalization, when
            ' other managed objects may already be gone. components stays Nothing when the
            ' designer registered no components, so the check avoids a NullReferenceException.
            If disposing AndAlso components IsNot Nothing Then
                ' Disposing the container disposes every component that was added to it, so those
                ' components need no separate cleanup here.
                components.Dispose()
            End If
        Finally
            ' The base call must run last and in both cases, because it tears down the form's
            ' handle and raises its disposal events.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these items' events through Handles clauses. If one of
    ''' these fields is assigned a different item, those handlers move to the new item. Friend makes
    ''' them reachable from anywhere in the same assembly.
    ''' </summary>
    Friend WithEvents İtalyaSeferiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlmanyaSeferiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DonVolgaProjesiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GururYokToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KırBuOklarıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SözüneSadıkOlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlparslanınDuasıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YavuzunZerafetiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürkGibiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KanunininMektubuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SanaEmrediyorumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This item keeps the designer's default name, so any Handles clause or other reference to it
    ''' must use this exact identifier.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OsmanGâzininMirasıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BizSeniUyanıkBilirdikToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OsmanGâzininVasiyetiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürkiyeninBMyeGirişiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BenFatihAyağaKalkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SultanIMuradınDuasıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SenSelimiNeZannettinToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeniKanunaŞikayetEderizToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuDevletÖyleBirDevlettirKiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TıraşEdilenSakalDahaGürÇıkarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KaralarTükendiSuyaSürdükAtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MekkeveMedineninHizmetçisiyimToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÇiçiYabgununÇinKayıtlarındakiSözleriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İstemiKağanınBizansElçisineVerdiğiCevapToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KanunininBelgradKadısınaGönderdiğiFermanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BaykuştanPervamızYokBizŞahinlerSürüsüyüzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İşbaraKağanınÇinİmparatorunaYazdığıMektupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İslamAskeriniİsyanaTeşvikEtmeninCezasıNedirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OğuzHanınÇinİmparatorunaYazdığıMektuptaTürklerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürklerVeİslâmiyetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İlkTürkDevletlerindeKültürVeUygarlıkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents İlkTürkDevletlerininDiğerDevletlerleİlişkileriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Menu code written by hand should refer to items through these fields. Renaming a field
    ''' breaks the Handles clauses and designer code that use its current name.
    ''' </summary>
    Friend WithEvents AltınElbiseliAdamToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

#Region "Efekt"
    ''' <summary>
    ''' Dim at class level declares a Private field on each form instance. It starts at 0 until some
    ''' code assigns it, so any reader must treat 0 as the not-yet-set value.
    ''' </summary>
    Dim backgroundNumber As Integer

#End Region

End Class
