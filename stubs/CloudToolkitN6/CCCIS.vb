' Stands in for the namespace CloudToolkitN6.CCCIS of the CloudToolkitN6.dll control library.
' FrmPrintBill.Series.vb imports it but uses nothing from it, so it holds nothing.

Namespace Global.CloudToolkitN6.CCCIS
End Namespace
