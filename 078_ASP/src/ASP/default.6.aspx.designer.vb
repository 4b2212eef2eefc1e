Namespace ASP
Partial Public Class admin_systemsettings_default_aspx
    Inherits Global.admin_systemsettings_default

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSendAccessRequestsTo() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.SendAccessRequestsTo = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SendAccessRequestsTo"
        ctrl.Skin = "Windows7"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(225, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Attributes.Add("style", "padding-top: 10px;")
        Me.__BuildControl__control308(ctrl.Items)

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control308(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control309

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control310

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl3 = Me.__BuildControl__control311

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl4 = Me.__BuildControl__control312

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl5 = Me.__BuildControl__control313

        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl6 = Me.__BuildControl__control314

        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl7 = Me.__BuildControl__control315

        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl8 = Me.__BuildControl__control316

        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl9 = Me.__BuildControl__control317

        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl10 = Me.__BuildControl__control318

        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl11 = Me.__BuildControl__control319

        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl12 = Me.__BuildControl__control320

        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl13 = Me.__BuildControl__control321

        __ctrl.Add(__ctrl13)

        Dim __ctrl14 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl14 = Me.__BuildControl__control322

        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl15 = Me.__BuildControl__control323

        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl16 = Me.__BuildControl__control324

        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl17 = Me.__BuildControl__control325

        __ctrl.Add(__ctrl17)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control327() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Do Not Send Alerts"
        ctrl.ImageUrl = "~/images/vote_no.png"
        ctrl.Value = "0"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control328() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "All Security Administrators"
        ctrl.ImageUrl = "~/images/vote_yes.png"
        ctrl.Value = "1"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control329() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.IsSeparator = True

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control330() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "User Accounts"
        ctrl.ImageUrl = "~/images/group.png"
        ctrl.Value = "UA"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control331() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Security Administrators"
        ctrl.ImageUrl = "~/images/securityadministrators.png"
        ctrl.Value = "SA"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control332() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Security Groups"
        ctrl.ImageUrl = "~/images/securitygroups.png"
        ctrl.Value = "SG"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control333() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password Lists"
        ctrl.ImageUrl = "~/images/sharedlistreporting.gif"
        ctrl.Value = "PL"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control334() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Reporting"
        ctrl.ImageUrl = "~/images/report.png"
        ctrl.Value = "R"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control335() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Export All Passwords"
        ctrl.ImageUrl = "~/images/export.png"
        ctrl.Value = "EP"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control336() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Auditing"
        ctrl.ImageUrl = "~/images/tree_auditing.png"
        ctrl.Value = "A"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control337() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Email Templates"
        ctrl.ImageUrl = "~/images/email.png"
        ctrl.Value = "ET"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control338() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password Strength Policy"
        ctrl.ImageUrl = "~/images/passwordstrength.png"
        ctrl.Value = "PS"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control339() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Bad Passwords"
        ctrl.ImageUrl = "~/images/badpasswords.png"
        ctrl.Value = "BP"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control340() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password Generator"
        ctrl.ImageUrl = "~/images/passwordgenerator.png"
        ctrl.Value = "PG"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control341() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Active Directory Domains"
        ctrl.ImageUrl = "~/images/useracceptance.gif"
        ctrl.Value = "AD"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control342() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "System Settings"
        ctrl.ImageUrl = "~/images/systemsettings.png"
        ctrl.Value = "SS"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control343() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Emergency Access"
        ctrl.ImageUrl = "~/images/tab_accesspermissions.png"
        ctrl.Value = "EA"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control344() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Licensing"
        ctrl.ImageUrl = "~/images/license.gif"
        ctrl.Value = "L"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control326(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control327

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control328

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl3 = Me.__BuildControl__control329

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl4 = Me.__BuildControl__control330

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl5 = Me.__BuildControl__control331

        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl6 = Me.__BuildControl__control332

        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl7 = Me.__BuildControl__control333

        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl8 = Me.__BuildControl__control334

        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl9 = Me.__BuildControl__control335

        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl10 = Me.__BuildControl__control336

        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl11 = Me.__BuildControl__control337

        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl12 = Me.__BuildControl__control338

        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl13 = Me.__BuildControl__control339

        __ctrl.Add(__ctrl13)

        Dim __ctrl14 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl14 = Me.__BuildControl__control340

        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl15 = Me.__BuildControl__control341

        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl16 = Me.__BuildControl__control342

        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl17 = Me.__BuildControl__control343

        __ctrl.Add(__ctrl17)

        Dim __ctrl18 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl18 = Me.__BuildControl__control344

        __ctrl.Add(__ctrl18)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlExportPasswordsAlert() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.ExportPasswordsAlert = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ExportPasswordsAlert"
        ctrl.Skin = "Windows7"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(225, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Attributes.Add("style", "padding-top: 10px;")
        Me.__BuildControl__control326(ctrl.Items)

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control346() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "All Security Administrators"
        ctrl.ImageUrl = "~/images/vote_yes.png"
        ctrl.Value = "1"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control347() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.IsSeparator = True

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control348() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "User Accounts"
        ctrl.ImageUrl = "~/images/group.png"
        ctrl.Value = "UA"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control349() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Security Administrators"
        ctrl.ImageUrl = "~/images/securityadministrators.png"
        ctrl.Value = "SA"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control350() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Security Groups"
        ctrl.ImageUrl = "~/images/securitygroups.png"
        ctrl.Value = "SG"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control351() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password Lists"
        ctrl.ImageUrl = "~/images/sharedlistreporting.gif"
        ctrl.Value = "PL"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control352() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Reporting"
        ctrl.ImageUrl = "~/images/report.png"
        ctrl.Value = "R"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control353() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Export All Passwords"
        ctrl.ImageUrl = "~/images/export.png"
        ctrl.Value = "EP"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control354() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Auditing"
        ctrl.ImageUrl = "~/images/tree_auditing.png"
        ctrl.Value = "A"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control355() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Email Templates"
        ctrl.ImageUrl = "~/images/email.png"
        ctrl.Value = "ET"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control356() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password Strength Policy"
        ctrl.ImageUrl = "~/images/passwordstrength.png"
        ctrl.Value = "PS"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control357() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Bad Passwords"
        ctrl.ImageUrl = "~/images/badpasswords.png"
        ctrl.Value = "BP"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control358() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Password Generator"
        ctrl.ImageUrl = "~/images/passwordgenerator.png"
        ctrl.Value = "PG"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control359() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Active Directory Domains"
        ctrl.ImageUrl = "~/images/useracceptance.gif"
        ctrl.Value = "AD"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control360() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "System Settings"
        ctrl.ImageUrl = "~/images/systemsettings.png"
        ctrl.Value = "SS"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control361() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Emergency Access"
        ctrl.ImageUrl = "~/images/tab_accesspermissions.png"
        ctrl.Value = "EA"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control362() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Licensing"
        ctrl.ImageUrl = "~/images/license.gif"
        ctrl.Value = "L"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control345(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control346

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control347

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl3 = Me.__BuildControl__control348

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl4 = Me.__BuildControl__control349

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl5 = Me.__BuildControl__control350

        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl6 = Me.__BuildControl__control351

        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl7 = Me.__BuildControl__control352

        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl8 = Me.__BuildControl__control353

        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl9 = Me.__BuildControl__control354

        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl10 = Me.__BuildControl__control355

        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl11 = Me.__BuildControl__control356

        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl12 = Me.__BuildControl__control357

        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl13 = Me.__BuildControl__control358

        __ctrl.Add(__ctrl13)

        Dim __ctrl14 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl14 = Me.__BuildControl__control359

        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl15 = Me.__BuildControl__control360

        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl16 = Me.__BuildControl__control361

        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl17 = Me.__BuildControl__control362

        __ctrl.Add(__ctrl17)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSendAuditLogTamperAlertsTo() As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl As Global.Telerik.Web.UI.RadComboBox

        ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.SendAuditLogTamperAlertsTo = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SendAuditLogTamperAlertsTo"
        ctrl.Skin = "Windows7"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(225, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Attributes.Add("style", "padding-top: 10px;")
        Me.__BuildControl__control345(ctrl.Items)

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlEmailServer() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.EmailServer = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EmailServer"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPortNumber() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.PortNumber = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PortNumber"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMB_SMTPAddress() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.MB_SMTPAddress = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MB_SMTPAddress"
        ctrl.MaxLength = 100
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(170, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control364() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Value = "True"
        ctrl.Text = "Yes"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control365() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Selected = True
        ctrl.Value = "False"
        ctrl.Text = "No"

        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control363(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control364

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem
        __ctrl2 = Me.__BuildControl__control365

        __ctrl.Add(__ctrl2)
    End Sub

End Class
End Namespace
