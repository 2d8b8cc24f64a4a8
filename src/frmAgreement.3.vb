' Form event handlers copy on-screen input into named cells of Sv: the relationship text, three
' consent answers plus a combined all-agreed flag, and two signature images. Every consent handler
' recomputes the combined flag, so it stays current whichever box changes. Printing sends spr18 to
' clsSpreadPrint.SpreadPrint.
Imports cspModCommon
Imports DevExpress.ClipboardSource.SpreadsheetML
Imports DevExpress.Utils
Imports DevExpress.Utils.Frames
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports FarPoint.Win.Spread.Model
Imports cspModComSpread
Imports ConvenientLib.Common.Extensions
Partial Public Class frmAgreement
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    Private Sub TextEdit3_EditValueChanged(sender As Object, e As EventArgs) Handles txtRelationship.EditValueChanged
        Sv.Cells("수검자와관계").Value = txtRelationship.Text
    End Sub

    ''' <summary>
    ''' This handler runs for both chk1 and chk2 but reads only chk1, so the Y and N cells always
    ''' hold opposite values.
    ''' </summary>
    Private Sub chk1_CheckedChanged(sender As Object, e As EventArgs) Handles chk1.CheckedChanged, chk2.CheckedChanged
        Dim yes = chk1.Checked
        ' All three of chk1, chk3 and chk5 must be checked; for example, chk1 and chk3 checked
        ' with chk5 clear gives 전체동의 False.
        Dim all = chk1.Checked AndAlso chk3.Checked AndAlso chk5.Checked
        Sv.Cells("동의1번Y").Value = yes
        Sv.Cells("동의1번N").Value = Not yes
        Sv.Cells("전체동의").Value = all

    End Sub

    Private Sub chk3_CheckedChanged(sender As Object, e As EventArgs) Handles chk3.CheckedChanged, chk4.CheckedChanged
        Dim yes = chk3.Checked
        Dim all = chk1.Checked AndAlso chk3.Checked AndAlso chk5.Checked
        Sv.Cells("동의2번Y").Value = yes
        Sv.Cells("동의2번N").Value = Not yes
        Sv.Cells("전체동의").Value = all
    End Sub

    Private Sub chk5_CheckedChanged(sender As Object, e As EventArgs) Handles chk5.CheckedChanged, chk6.CheckedChanged
        Dim yes = chk5.Checked
        Dim all = chk1.Checked AndAlso chk3.Checked AndAlso chk5.Checked
        Sv.Cells("동의3번Y").Value = yes
        Sv.Cells("동의3번N").Value = Not yes
        Sv.Cells("전체동의").Value = all
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        clsSpreadPrint.SpreadPrint(spr18, 0, "", "", False, CType(1, FarPoint.Win.Spread.PrintHeader), CType(1, FarPoint.Win.Spread.PrintHeader))
    End Sub
    Private Sub btnSign_Click(sender As Object, e As EventArgs) Handles btnSign.Click
        cspModCommon.clsSign.SetupSignpad()
    End Sub

    Private Sub btnDSign_Click(sender As Object, e As EventArgs) Handles btnDSign.Click
        Sign(PicDName, "법정대리인사인")
    End Sub

    Private Sub btnNameSign_Click(sender As Object, e As EventArgs) Handles btnNameSign.Click
        Sign(PicName, "수검자성명사인")
    End Sub
    ''' <summary>
    ''' The old image is disposed before it is replaced, which releases its resources. If
    ''' GetSignBuffer returns Nothing, the ?. operator yields Nothing, so both the picture and the
    ''' named cell are cleared.
    ''' </summary>
    Private Sub Sign(picture As PictureEdit, tagName As String)
        Dim imgbuffer As Byte() = cspModCommon.clsSign.GetSignBuffer
        picture.Image?.Dispose()
        picture.Image = Nothing
        picture.Image = imgbuffer?.ToBitmap

        ' The cell receives the same image object that the PictureEdit displays.
        Sv.Cells(tagName).Value = picture.Image
    End Sub
End Class
