' Builds the main DevExpress form: after designer setup it registers the bonus skins and runs
' checkbeforerun, showing any exception in a message box instead of aborting construction. It then
' applies the skin stored under "OfficeSkin", falling back to mDefaultSkinName when none is stored
' or any step fails.
Partial Public Class coreMain
    Inherits DevExpress.XtraEditors.XtraForm

    Dim mControlledExecutionKey As Boolean = False

    Dim mControlledExecutionPass As Integer = 0

    Private mLoadWellcomForm As Boolean = True
    Private mLoadPasswordForm As Boolean = True

    Private kargahAsli As String
    ''' <summary>
    ''' The skin applied while none is stored.
    ''' </summary>
    Private mDefaultSkinName As String = "DevExpress Style"

    Public Sub New()
        MyBase.New()
        InitializeComponent()

        Try

            kargahAsli = modKaryabi.hiwkashfvjvn(modCommon.EKargah.Ghesmat)

            'set Theme
            DevExpress.UserSkins.BonusSkins.Register()

            'Check that we can run
            checkbeforerun()


        Catch ex As Exception
            Dim m1 As DialogResult = MessageBox.Show(ex.Message)
        End Try

        ' Cleared whether or not the checks succeeded, so the value read before them is held only
        ' while they run.
        kargahAsli = ""

        Dim skinStyle As String

        Try
            skinStyle = Zenrerix.core.GetUISetting("OfficeSkin", mDefaultSkinName)

            ' A Nothing result counts as no stored setting, so the default is saved for later
            ' starts as well as applied now.
            If IsNothing(skinStyle) Then
                Zenrerix.core.SaveUISetting("OfficeSkin", mDefaultSkinName)
                skinStyle = mDefaultSkinName
            End If

            DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(skinStyle)

        Catch ex As Exception
            ' Any failure in reading, saving or applying the skin leaves the form on the default
            ' skin.
            DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(mDefaultSkinName)
        End Try

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The designer's component container is released only on an explicit Dispose, before the
        ' base form cleans up.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
