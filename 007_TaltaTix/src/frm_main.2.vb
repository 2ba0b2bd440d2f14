Imports CrDal, PrireNo, System.Management
Imports Crainiate.ERM4

Partial Public Class frm_main


  Inherits DevExpress.XtraBars.Ribbon.RibbonForm



End Class
