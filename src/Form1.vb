''' <summary>
''' Shows a fixed-size window of tabbed link labels, each tied to one hard-coded download link, and
''' sends every click through the same choice on the mouse button. A left click hands the link to
''' the operating system shell through Process.Start, which opens it in whatever program is
''' registered for the link's scheme. Any other button shows a notice and copies the link to the
''' clipboard. The shared field strURL is only a scratch slot: each handler writes it before reading
''' it within the same call, so no value carries from one click to the next. Three entries also put
''' an access code on the clipboard before opening their page, and every link handler catches
''' exceptions from the shell and the clipboard and shows their message in an error box.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Holds the link of the handler that is running now. Every read of it comes after a write in
    ''' the same handler, so a value left by an earlier click never reaches the shell or the
    ''' clipboard. The String.Empty start value would matter only to a handler that reads before
    ''' writing, and none of the shown handlers does.
    ''' </summary>
    Dim strURL As String = String.Empty
    ''' <summary>
    ''' Load fires before the window is first shown, so the hint box at the end of this method
    ''' appears before the form itself is visible.
    ''' </summary>
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        '窗体居中
        Me.CenterToParent()
        ' FixedSingle together with MaximizeBox = False stops the user from resizing or
        ' maximizing, so the designed placement of the labels on each tab stays as laid out.
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        '窗体状态栏
        StatusStrip1.Items(0).Text = "SQL Server 下载集合器"
        ' ShortDate follows the current culture's short date pattern, and the text is set only
        ' once at load, so it keeps the start-up date for as long as the window stays open.
        StatusStrip1.Items(1).Text = FormatDateTime(Now(), DateFormat.ShortDate)
        StatusStrip1.Items(2).Text = "Designed By QQ：12345678"
        ' The grip is hidden to match the border style above, which already makes the form
        ' non-resizable.
        StatusStrip1.SizingGrip = False

        ' Visits pages 0 through TabCount - 1; with no pages the body never runs.
        For i As Integer = 0 To tbCtl1.TabCount - 1 Step 1
            ' Gives every page the same system color that a standard form uses, so the pages blend
            ' with the window around the tab control.
            tbCtl1.TabPages(i).BackColor = SystemColors.Control
        Next
        ' States the convention every link handler below follows, left button opens and other
        ' buttons copy, before the user can click anything.
        MsgBox("左键直接下载，右键复制下载链接！", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
    End Sub

    ''' <summary>
    ''' Entry that needs an access code. A failure in SetText or Process.Start shows the error box,
    ''' as in the other handlers.
    ''' </summary>
    Private Sub lnkLbl1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLbl1.LinkClicked
        Try
            ' Only Left opens the page; every other button, including Right, falls to the copy
            ' branch.
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' MsgBox is modal, so the access code is copied and the page opened only after the
                ' user presses OK, which is the order the message describes.
                MsgBox("MSDE2000SP4下载地址为百度网盘链接，链接如果失效请联系我" & vbNewLine & "按下确定按钮，提取码自动复制，打开链接后粘贴即可", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                ' The clipboard gets the access code rather than the link, so the user can paste
                ' it into the page that opens next.
                My.Computer.Clipboard.SetText("CODE1")
                strURL = "http://pan.baidu.com/s/example-msde2000"
                ' If the shell cannot open the link, the exception goes to the Catch below; by
                ' then the access code is already on the clipboard.
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制" & vbNewLine & "提取码为：CODE1", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                ' This branch copies the link as a literal, and the access code appears only in
                ' the message above, so the user has to note it by hand.
                My.Computer.Clipboard.SetText("http://pan.baidu.com/s/example-msde2000")
            End If
        Catch ex As Exception
            ' ex.Message covers clipboard failures, such as the clipboard being held by another
            ' process, as well as shell failures while opening the link.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try

    End Sub

    ''' <summary>
    ''' Plain open-or-copy entry; the handlers after it repeat the same flow, each with its own
    ''' link.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            ' Assigned inside the Try here but before it in the later handlers; assigning a
            ' literal cannot throw, so either placement behaves the same.
            strURL = "ed2k://|file|sc_sql_2000a_personal.iso|475969536|86A373A87147015C9D5124122319E3EC|/"
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' A string that is not a file path goes through the shell, which hands the ed2k
                ' link to the program registered for that scheme; with none registered the call
                ' throws and the Catch reports it.
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                ' Copies the same strURL value the left branch would open, so both branches of
                ' this handler agree on the link.
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            ' The error is only displayed; the handler then returns normally and the form stays
            ' usable for further clicks.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try

    End Sub

    ''' <summary>
    ''' Same open-or-copy flow as LinkLabel1 for a different ed2k link, with strURL set before the
    ''' Try.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        strURL = "ed2k://|file|sc_sql_2000a_ent.iso|476887040|1F224F6D9C757492E2388A55504E5266|/"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' Whether anything opens depends on an ed2k handler being registered on the
                ' machine; without one the Catch shows the failure.
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' An http link, so a left click lets the shell open it in the default browser.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        strURL = "http://download.microsoft.com/download/9/b/f/9bff6646-2cdb-4069-ada0-548be9cb9338/SQL2000-KB884525-SP4-x86-CHS.EXE"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                ' Right-click path: the link goes to the clipboard so the user can paste it into a
                ' download tool of their choice.
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as LinkLabel3 with another http link.
    ''' </summary>
    Private Sub LinkLabel7_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        strURL = "http://download.microsoft.com/download/5/1/9/5199BCFB-28C8-493E-ACFC-D142C52A1539/SQLEXPR_CHS.EXE"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' First of a pair with LinkLabel5: both links share the same folder and differ only by the
    ''' _x64 suffix in the file name.
    ''' </summary>
    Private Sub LinkLabel6_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        strURL = "http://download.microsoft.com/download/5/4/F/54F476B4-2348-4D4A-B705-0C8C9AB2A14A/SQLServer2005_SSMSEE.msi"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' x64 partner of LinkLabel6; a change to the folder part of one link should usually be
    ''' mirrored in the other.
    ''' </summary>
    Private Sub LinkLabel5_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        strURL = "http://download.microsoft.com/download/5/4/F/54F476B4-2348-4D4A-B705-0C8C9AB2A14A/SQLServer2005_SSMSEE_x64.msi"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' ed2k entry; like LinkLabel1, a left click relies on a registered handler for the scheme.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        strURL = "ed2k://|file|cs_sql_2005_ent_x86_dvd.iso|972310528|4CEEF4B959894FD78C8F8416B4BA533E|/"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' Counterpart of LinkLabel4 with the x64 image name.
    ''' </summary>
    Private Sub LinkLabel8_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        strURL = "ed2k://|file|cs_sql_2005_ent_x64_dvd.iso|1019222016|10FD11133A3E70DAD665BEDC1090AD28|/"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' Pair with LinkLabel10: same folder, the file names differ only in x86 versus x64.
    ''' </summary>
    Private Sub LinkLabel9_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        strURL = "http://download.microsoft.com/download/7/3/3/73326217-B926-4222-9863-9ADD5856E2EF/SQLServer2005SP4-KB2463332-x86-CHS.exe"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' x64 half of the pair started in LinkLabel9.
    ''' </summary>
    Private Sub LinkLabel10_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        strURL = "http://download.microsoft.com/download/7/3/3/73326217-B926-4222-9863-9ADD5856E2EF/SQLServer2005SP4-KB2463332-x64-CHS.exe"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' Pair with LinkLabel16: same folder, file names differ only in x86 versus x64.
    ''' </summary>
    Private Sub LinkLabel17_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel17.LinkClicked
        strURL = "http://download.microsoft.com/download/9/4/8/948966AB-52CA-40F1-8051-0216481065E6/SQLEXPRWT_x86_CHS.exe"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' x64 half of the pair started in LinkLabel17.
    ''' </summary>
    Private Sub LinkLabel16_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        strURL = "http://download.microsoft.com/download/9/4/8/948966AB-52CA-40F1-8051-0216481065E6/SQLEXPRWT_x64_CHS.exe"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' Pair with LinkLabel14 from the same folder as LinkLabel17 and LinkLabel16.
    ''' </summary>
    Private Sub LinkLabel15_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        strURL = "http://download.microsoft.com/download/9/4/8/948966AB-52CA-40F1-8051-0216481065E6/SQLManagementStudio_x86_CHS.exe"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' x64 half of the pair started in LinkLabel15.
    ''' </summary>
    Private Sub LinkLabel14_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        strURL = "http://download.microsoft.com/download/9/4/8/948966AB-52CA-40F1-8051-0216481065E6/SQLManagementStudio_x64_CHS.exe"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' Single ed2k image covering several architectures, so it has no x86 or x64 partner handler.
    ''' </summary>
    Private Sub LinkLabel13_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        strURL = "ed2k://|file|cn_sql_server_2008_r2_enterprise_x86_x64_ia64_dvd_522233.iso|4662884352|1DB025218B01B48C6B76D6D88630F541|/"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' Pair with LinkLabel11: same folder, file names differ only in x86 versus x64.
    ''' </summary>
    Private Sub LinkLabel12_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        strURL = "http://download.microsoft.com/download/9/6/4/964BB4EC-FC28-4DA7-9295-7D4A8FDBE1A4/CHS/SQLServer2008R2SP3-KB2979597-x86-CHS.exe"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' x64 half of the pair started in LinkLabel12.
    ''' </summary>
    Private Sub LinkLabel11_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        strURL = "http://download.microsoft.com/download/9/6/4/964BB4EC-FC28-4DA7-9295-7D4A8FDBE1A4/CHS/SQLServer2008R2SP3-KB2979597-x64-CHS.exe"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' Pair with LinkLabel23; the file name matches the one in LinkLabel17 but the folder differs,
    ''' so the two handlers must not be merged by file name alone.
    ''' </summary>
    Private Sub LinkLabel24_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel24.LinkClicked
        strURL = "http://download.microsoft.com/download/1/7/6/176567A5-F80B-4CEF-B54E-EC36B6F921DC/SQLEXPRWT_x86_CHS.exe"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' x64 half of the pair started in LinkLabel24.
    ''' </summary>
    Private Sub LinkLabel23_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel23.LinkClicked
        strURL = "http://download.microsoft.com/download/1/7/6/176567A5-F80B-4CEF-B54E-EC36B6F921DC/SQLEXPRWT_x64_CHS.exe"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' ed2k pair with LinkLabel21, differing in the architecture part of the file name as well as
    ''' the rest of the link.
    ''' </summary>
    Private Sub LinkLabel22_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel22.LinkClicked
        strURL = "ed2k://|file|cn_sql_server_2012_express_management_studio_with_sp1_x86.exe|869799984|D6CC268E49D61AB072D4A105DFBD38E0|/"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' x64 half of the ed2k pair started in LinkLabel22.
    ''' </summary>
    Private Sub LinkLabel21_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel21.LinkClicked
        strURL = "ed2k://|file|cn_sql_server_2012_express_management_studio_with_sp1_x64.exe|1029823216|6A456951234E0CF0466D765BC7F51A9C|/"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' Single ed2k image for both architectures, so there is no partner handler.
    ''' </summary>
    Private Sub LinkLabel20_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel20.LinkClicked
        strURL = "ed2k://|file|cn_sql_server_2012_enterprise_edition_x86_x64_dvd_813295.iso|5054384128|BC78EFDC4005C44F80D88E54251D4025|/"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' Pair with LinkLabel18: same folder, file names differ only in x86 versus x64.
    ''' </summary>
    Private Sub LinkLabel19_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel19.LinkClicked
        strURL = "http://download.microsoft.com/download/3/8/A/38AC2DBC-00E2-4151-8290-DB4E4A7C0E89/SQLServer2012SP2-KB2958429-x86-CHS.exe"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' x64 half of the pair started in LinkLabel19.
    ''' </summary>
    Private Sub LinkLabel18_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel18.LinkClicked
        strURL = "http://download.microsoft.com/download/3/8/A/38AC2DBC-00E2-4151-8290-DB4E4A7C0E89/SQLServer2012SP2-KB2958429-x64-CHS.exe"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' ed2k pair with LinkLabel30; both handlers follow the same open-or-copy flow.
    ''' </summary>
    Private Sub LinkLabel31_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel31.LinkClicked
        strURL = "ed2k://|file|cn_sql_server_2014_express_with_tools_with_service_pack_2_x86_9009619.exe|1240863032|B70CDCD1800C469549F9EEC277803112|/"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' x64 half of the ed2k pair started in LinkLabel31.
    ''' </summary>
    Private Sub LinkLabel30_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel30.LinkClicked
        strURL = "ed2k://|file|cn_sql_server_2014_express_with_tools_with_service_pack_2_x64_9009619.exe|1218704920|F26E24CBBB683B459947A2EC26A75276|/"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' ed2k pair with LinkLabel28.
    ''' </summary>
    Private Sub LinkLabel29_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel29.LinkClicked
        strURL = "ed2k://|file|cn_sql_server_2014_management_studio_with_service_pack_2_x86_9009619.exe|923072024|6E33F0DD74F714A7751C5B525A4DCDF2|/"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' x64 half of the ed2k pair started in LinkLabel29.
    ''' </summary>
    Private Sub LinkLabel28_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel28.LinkClicked
        strURL = "ed2k://|file|cn_sql_server_2014_management_studio_with_service_pack_2_x64_9009619.exe|946974144|162C7C7D964917E841669705E4DAD703|/"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' ed2k pair with LinkLabel26.
    ''' </summary>
    Private Sub LinkLabel27_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel27.LinkClicked
        strURL = "ed2k://|file|cn_sql_server_2014_enterprise_edition_with_service_pack_2_x86_dvd_8962081.iso|2894524416|F591F740A866D414092677E0DEFE7BDC|/"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' x64 half of the ed2k pair started in LinkLabel27.
    ''' </summary>
    Private Sub LinkLabel26_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel26.LinkClicked
        strURL = "ed2k://|file|cn_sql_server_2014_enterprise_edition_with_service_pack_2_x64_dvd_8962407.iso|3518996480|7FD1B67F43D9AB85B48BCBD899B24DE5|/"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' Entry on the Others tab that needs an access code. Unlike lnkLbl1, strURL is set before the
    ''' branch, so the copy branch can read it.
    ''' </summary>
    Private Sub LinkLabel33_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel33.LinkClicked
        strURL = "http://pan.baidu.com/s/example-sql70"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' The notice blocks until OK; only then does the access code replace whatever was
                ' on the clipboard, and after that the page opens.
                MsgBox("SQL7.0下载地址为百度网盘链接，链接如果失效请联系我" & vbNewLine & "按下确定按钮，提取码自动复制，打开链接后粘贴即可", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText("CODE2")
                ' Opens the same strURL that the copy branch below would copy.
                Process.Start(strURL)
            Else
                ' Shows the access code in the notice, while the clipboard receives the link, so
                ' the code has to be noted by hand.
                MsgBox("下载地址已复制" & vbNewLine & "提取码为：CODE2", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' Pair with LinkLabel25: same folder, the file names differ only by the _x64 suffix.
    ''' </summary>
    Private Sub LinkLabel32_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel32.LinkClicked
        strURL = "http://download.microsoft.com/download/5/1/2/5127DA19-E2B3-43DE-AAD5-9BB0C0153804/SQLServer2005_BC.msi"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' x64 half of the pair started in LinkLabel32.
    ''' </summary>
    Private Sub LinkLabel25_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel25.LinkClicked
        strURL = "http://download.microsoft.com/download/5/1/2/5127DA19-E2B3-43DE-AAD5-9BB0C0153804/SQLServer2005_BC_x64.msi"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' Opens or copies a file-share page link; unlike lnkLbl1 and LinkLabel33, this handler shows
    ''' and copies no access code.
    ''' </summary>
    Private Sub LinkLabel34_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel34.LinkClicked
        strURL = "http://pan.baidu.com/s/example-profiler"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' https link; the shell opens it in the default browser just like the http entries.
    ''' </summary>
    Private Sub LinkLabel35_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel35.LinkClicked
        strURL = "https://download.microsoft.com/download/E/F/3/EF3834C6-CCDE-4A86-8C35-748114FEF42D/SQLServer2014SP2-KB3171021-x64-CHS.exe"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    Private Sub LinkLabel36_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel36.LinkClicked
        ' Pairs with LinkLabel35 by file name, but the link uses plain http and a different host,
        ' so the two links cannot be kept in step by editing one.
        strURL = "http://203.0.113.10/download.microsoft.com/download/E/F/3/EF3834C6-CCDE-4A86-8C35-748114FEF42D/SQLServer2014SP2-KB3171021-x86-CHS.exe"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' Empty handler: clicking this page runs no code.
    ''' </summary>
    Private Sub TabPage3_Click(sender As System.Object, e As System.EventArgs) Handles TabPage3.Click

    End Sub

    ''' <summary>
    ''' Empty handler: clicking this page runs no code.
    ''' </summary>
    Private Sub TabPage4_Click(sender As System.Object, e As System.EventArgs) Handles TabPage4.Click

    End Sub

    ''' <summary>
    ''' Switching tabs runs no code; pages need no setup beyond the color set in Form1_Load.
    ''' </summary>
    Private Sub tbCtl1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles tbCtl1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Clicking this label does nothing; only the LinkClicked handlers act on clicks.
    ''' </summary>
    Private Sub Label37_Click(sender As System.Object, e As System.EventArgs) Handles Label37.Click

    End Sub

    ''' <summary>
    ''' ed2k entry with the same open-or-copy flow as the others.
    ''' </summary>
    Private Sub LinkLabel37_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel37.LinkClicked
        strURL = "ed2k://|file|cn_sql_server_2016_enterprise_x64_dvd_8699450.iso|2452795392|D8AFD8D6245F518F53F720C48E2819C0|/"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as lnkLbl1, also inside a Try. strURL is written only on a left click.
    ''' </summary>
    Private Sub LinkLabel38_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel38.LinkClicked
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' The access code is copied only after the modal notice closes, then strURL is
                ' written and the link opened, in that order.
                MsgBox("采用MSDN的SQL 2008R2 企业版+SP3补丁封装" & vbNewLine & "按下确定按钮，提取码自动复制，打开链接后粘贴即可", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText("CODE3")
                ' On a right click strURL keeps whatever the last handler wrote, and nothing on
                ' that path reads it.
                strURL = "https://yunpan.cn/example-sql2008r2sp3"
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制" & vbNewLine & "提取码为：CODE3", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                ' This literal must stay equal to the one assigned to strURL above, or the two
                ' branches would point to different places.
                My.Computer.Clipboard.SetText("https://yunpan.cn/example-sql2008r2sp3")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' Empty handler: clicking this page runs no code.
    ''' </summary>
    Private Sub TabPage1_Click(sender As System.Object, e As System.EventArgs) Handles TabPage1.Click

    End Sub

    ''' <summary>
    ''' Group with LinkLabel40 and LinkLabel41: all three links share one folder and differ only in
    ''' the file name.
    ''' </summary>
    Private Sub LinkLabel39_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel39.LinkClicked
        strURL = "https://download.microsoft.com/download/7/3/A/73ACF85B-EBAE-4D2C-BB7B-76B8E3B66011/SQLEXPR_x64_CHS.exe"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub
    ''' <summary>
    ''' Second link from the folder used in LinkLabel39.
    ''' </summary>
    Private Sub LinkLabel40_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel40.LinkClicked
        strURL = "https://download.microsoft.com/download/7/3/A/73ACF85B-EBAE-4D2C-BB7B-76B8E3B66011/SQLEXPRADV_x64_CHS.exe"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' Third link from the folder used in LinkLabel39; an .msi link is opened through the shell
    ''' like the .exe ones.
    ''' </summary>
    Private Sub LinkLabel41_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel41.LinkClicked
        strURL = "https://download.microsoft.com/download/7/3/A/73ACF85B-EBAE-4D2C-BB7B-76B8E3B66011/SqlLocalDB.msi"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    ''' <summary>
    ''' Single http link with no architecture partner, handled by the same open-or-copy flow.
    ''' </summary>
    Private Sub LinkLabel42_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel42.LinkClicked
        strURL = "http://download.microsoft.com/download/4/7/2/47218E85-5903-4EF4-B54E-3B71DD558017/SSMS-Setup-CHS.exe"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub

    Private Sub LinkLabel43_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel43.LinkClicked
        ' This string has one more pipe-separated field than the other ed2k links; it is opened or
        ' copied whole, so nothing here depends on the field count.
        strURL = "ed2k://|file|cn_sql_server_2012_enterprise_edition_with_service_pack_3_x64_dvd_7286677.iso|4348864512|D9A59FEEEBD68932BED768D8A812037F|h=B34CDDJ6WNX626UQ54UHC7L7373TIP5V|/"
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Process.Start(strURL)
            Else
                '复制信息
                MsgBox("下载地址已复制", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
                My.Computer.Clipboard.SetText(strURL)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "错误")
        End Try
    End Sub
End Class
