' Wait form shown by DevExpress SplashScreenManager.ShowForm(GetType(frmWait)) while long work runs.
Partial Public Class frmWait
    Inherits DevExpress.XtraEditors.XtraForm

End Class
