Imports Microsoft.Office.Core
Imports System.Runtime.InteropServices
Imports Extensibility
Imports System.Windows.Forms

Partial Public Class AddinModule
  Inherits AddinExpress.MSO.ADXAddinModule
  
  #Region " Add-in Express automatic code "
  
  Friend WithEvents AdxRibbonButton1658 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonMenu155 As AddinExpress.MSO.ADXRibbonMenu
  Friend WithEvents AdxRibbonMenu156 As AddinExpress.MSO.ADXRibbonMenu
  Friend WithEvents AdxRibbonButton1659 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton1660 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton1661 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton1662 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton1663 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton1664 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonMenu157 As AddinExpress.MSO.ADXRibbonMenu
  Friend WithEvents AdxRibbonButton1665 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton1666 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton1667 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton1668 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton1669 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton1670 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton1671 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton1672 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton1673 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonMenu158 As AddinExpress.MSO.ADXRibbonMenu
  Friend WithEvents AdxRibbonButton1674 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton1675 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton1676 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton1677 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton1678 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton1679 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton1680 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton1681 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton1682 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton1683 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton1684 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton1685 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton1686 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton1687 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonMenu159 As AddinExpress.MSO.ADXRibbonMenu
  Friend WithEvents AdxRibbonButton1688 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton1689 As AddinExpress.MSO.ADXRibbonButton
  Friend WithEvents AdxRibbonButton1690 As AddinExpress.MSO.ADXRibbonButton
  
  #End Region
  
End Class
