Imports Zenrerix.Core
Imports Zenrerix.Core.Utility
Imports Zenrerix.Core.Access
Imports DevExpress.XtraEditors
Imports Zenrerix.Reports
Imports Zenrerix.DALAccess
Imports Persia

Partial Public Class optDaryafteVajh
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Private dfd As Byte = 0
    Public isloading As Boolean = True
    Public preselectedPersonID As Integer = 0 ' کد شخصی که در حال حاضر انتخاب شده است
    Public preSelectedDuesIDs As New List(Of Integer) ' پیش فرض شناسه حق عضویت به عنوان حقی که توسط کاربر انتخاب شده است برای دریافت وجه یا نقل و انتقال
    Public preSelectedDate As String = "" ' تاریخ پیش فرضی که در فرم وجود خواهد داشت و کاربر می تواند آن را تغییر دهد
    Private duesTypeFlag As BaseDuesType = Nothing
    Public unknownrecmoneyidtochange As Integer = 0
    Private needverify As Boolean = False
    Private DaryafteHadeghal As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose, not from the finalizer. The
        ' container stays Nothing when the designer added no components to it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs on both paths, so the form's own handle and controls are always
        ' released.
        MyBase.Dispose(disposing)
    End Sub

End Class
