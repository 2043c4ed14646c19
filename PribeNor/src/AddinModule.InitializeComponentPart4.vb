Imports Microsoft.VisualBasic
Imports AddinExpress.MSO
Imports System.Runtime.InteropServices

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

#Region "Add-in Express automatic code"
    <DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddinModule))
        Me.AdxRibbonButton792 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton793 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu41 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton794 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton795 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton796 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton797 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton798 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton799 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton801 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton800 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton802 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton803 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton804 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton805 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton806 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton807 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu42 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton808 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton809 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton810 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton811 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton812 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton813 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton814 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton815 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton816 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton817 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton818 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton819 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton820 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton821 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu56 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton911 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton912 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton913 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton914 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton915 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton916 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton917 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu57 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton918 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton919 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton920 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton921 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton922 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton923 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton924 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton925 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton926 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton927 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton928 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton929 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton930 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton931 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton932 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton933 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton934 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton935 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton936 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu48 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton937 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton938 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton939 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton940 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton941 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton942 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton943 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu58 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton944 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton945 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton946 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton947 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu54 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton948 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton949 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton950 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton951 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton952 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton953 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton954 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton955 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu50 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton956 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton957 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton958 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton959 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton960 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton961 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton962 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton963 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton964 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton965 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu74 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonMenu75 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton352 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton356 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton357 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton399 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton400 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu76 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton401 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton407 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton408 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton409 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton410 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu77 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton355 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton402 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton411 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton412 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton413 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu78 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton414 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton415 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton416 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton417 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton419 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu79 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton421 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton424 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton427 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton428 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton430 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu80 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton431 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton432 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton433 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton434 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton436 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu81 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton438 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton439 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton442 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton443 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton444 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu82 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton445 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton446 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton447 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton448 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton449 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu83 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton450 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton451 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton452 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton453 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton454 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu84 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton455 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton456 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton457 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton458 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton459 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton349 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenuSeparator3 = New AddinExpress.MSO.ADXRibbonMenuSeparator(Me.components)
        Me.AdxRibbonButton378 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton999 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu21 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonMenu62 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton970 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton971 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton972 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton973 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu49 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton966 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton967 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton968 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton969 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton974 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton975 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton976 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton977 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton978 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton979 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton980 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton981 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu22 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton53 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton368 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton370 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton371 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton372 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton375 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton381 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton472 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu23 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton473 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton474 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu24 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton475 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu27 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton491 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton492 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton493 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton494 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton495 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton496 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton497 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton498 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton499 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton500 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton501 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton502 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton503 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton504 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton505 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton506 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton507 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton508 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton509 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton510 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton511 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton512 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton513 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton514 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton515 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton516 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton517 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton518 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton519 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton520 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton521 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton522 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton523 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton524 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton525 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton526 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton527 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton528 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton529 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton530 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton531 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton532 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton533 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton534 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu25 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton476 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton477 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton478 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton479 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton480 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton481 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton482 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu26 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton483 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton484 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton485 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton486 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton487 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton488 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton489 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton490 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu67 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonMenu68 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton367 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu70 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton369 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton348 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenuSeparator4 = New AddinExpress.MSO.ADXRibbonMenuSeparator(Me.components)
        Me.AdxRibbonButton379 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton1000 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu175 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton1083 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton1768 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton1784 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton1085 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton1087 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton1086 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton1779 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton1780 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu178 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonMenu179 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton1781 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu180 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton1783 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonSeparator2 = New AddinExpress.MSO.ADXRibbonSeparator(Me.components)
        Me.AdxRibbonMenu86 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton364 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton363 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton365 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton380 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu87 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonMenuSeparator9 = New AddinExpress.MSO.ADXRibbonMenuSeparator(Me.components)
        Me.AdxRibbonMenu88 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonCheckBox9 = New AddinExpress.MSO.ADXRibbonCheckBox(Me.components)
        Me.AdxRibbonCheckBox13 = New AddinExpress.MSO.ADXRibbonCheckBox(Me.components)
        Me.AdxRibbonMenu89 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonCheckBox5 = New AddinExpress.MSO.ADXRibbonCheckBox(Me.components)
        Me.AdxRibbonCheckBox6 = New AddinExpress.MSO.ADXRibbonCheckBox(Me.components)
        Me.AdxRibbonCheckBox7 = New AddinExpress.MSO.ADXRibbonCheckBox(Me.components)
        Me.AdxRibbonCheckBox8 = New AddinExpress.MSO.ADXRibbonCheckBox(Me.components)
        Me.AdxRibbonButton1113 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenuSeparator10 = New AddinExpress.MSO.ADXRibbonMenuSeparator(Me.components)
        Me.AdxRibbonButton538 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton54 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonSeparator3 = New AddinExpress.MSO.ADXRibbonSeparator(Me.components)
        Me.AdxRibbonEditBox1 = New AddinExpress.MSO.ADXRibbonEditBox(Me.components)
        Me.AdxRibbonLabel1 = New AddinExpress.MSO.ADXRibbonLabel(Me.components)
        Me.AdxRibbonButton58 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonSeparator4 = New AddinExpress.MSO.ADXRibbonSeparator(Me.components)
        Me.AdxRibbonLabel3 = New AddinExpress.MSO.ADXRibbonLabel(Me.components)
        Me.AdxRibbonLabel5 = New AddinExpress.MSO.ADXRibbonLabel(Me.components)
        Me.AdxRibbonLabel4 = New AddinExpress.MSO.ADXRibbonLabel(Me.components)
        Me.AdxRibbonDialogBoxLauncher1 = New AddinExpress.MSO.ADXRibbonDialogBoxLauncher(Me.components)
        Me.AdxRibbonMenu1 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonMenu2 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton4 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu3 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonMenu4 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.AdxRibbonButton5 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton6 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton353 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonButton354 = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.AdxRibbonMenu66 = New AddinExpress.MSO.ADXRibbonMenu(Me.components)
        Me.ImageList4 = New System.Windows.Forms.ImageList(Me.components)
        Me.adxExcelEvents = New AddinExpress.MSO.ADXExcelAppEvents(Me.components)
        '
        'AdxRibbonTab1
        '
        Me.AdxRibbonTab1.Caption = "MelmeTor"
        Me.AdxRibbonTab1.Controls.Add(Me.AdxRibbonGroup1)
        Me.AdxRibbonTab1.Id = "adxRibbonTab_78effdc580954819863707adaedb4d37"
        Me.AdxRibbonTab1.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonGroup1
        '
        Me.AdxRibbonGroup1.Caption = " "
        Me.AdxRibbonGroup1.Controls.Add(Me.AdxRibbonButton52)
        Me.AdxRibbonGroup1.Controls.Add(Me.AdxRibbonSeparator1)
        Me.AdxRibbonGroup1.Controls.Add(Me.AdxRibbonButton1787)
        Me.AdxRibbonGroup1.Controls.Add(Me.AdxRibbonMenu6)
        Me.AdxRibbonGroup1.Controls.Add(Me.AdxRibbonSeparator5)
        Me.AdxRibbonGroup1.Controls.Add(Me.RTDfields)
        Me.AdxRibbonGroup1.Controls.Add(Me.StockFields)
        Me.AdxRibbonGroup1.Controls.Add(Me.AdxRibbonMenu99)
        Me.AdxRibbonGroup1.Controls.Add(Me.AdxRibbonMenu19)
        Me.AdxRibbonGroup1.Controls.Add(Me.AdxRibbonMenu96)
        Me.AdxRibbonGroup1.Controls.Add(Me.AdxRibbonMenu98)
        Me.AdxRibbonGroup1.Controls.Add(Me.AdxRibbonMenu71)
        Me.AdxRibbonGroup1.Controls.Add(Me.AdxRibbonMenu182)
        Me.AdxRibbonGroup1.Controls.Add(Me.ha)
        Me.AdxRibbonGroup1.Controls.Add(Me.AdxRibbonMenu5)
        Me.AdxRibbonGroup1.Controls.Add(Me.AdxRibbonMenu21)
        Me.AdxRibbonGroup1.Controls.Add(Me.AdxRibbonMenu175)
        Me.AdxRibbonGroup1.Controls.Add(Me.AdxRibbonSeparator2)
        Me.AdxRibbonGroup1.Controls.Add(Me.AdxRibbonMenu86)
        Me.AdxRibbonGroup1.Controls.Add(Me.AdxRibbonButton380)
        Me.AdxRibbonGroup1.Controls.Add(Me.AdxRibbonMenu87)
        Me.AdxRibbonGroup1.Controls.Add(Me.AdxRibbonButton54)
        Me.AdxRibbonGroup1.Controls.Add(Me.AdxRibbonSeparator3)
        Me.AdxRibbonGroup1.Controls.Add(Me.AdxRibbonEditBox1)
        Me.AdxRibbonGroup1.Controls.Add(Me.AdxRibbonLabel1)
        Me.AdxRibbonGroup1.Controls.Add(Me.AdxRibbonButton58)
        Me.AdxRibbonGroup1.Controls.Add(Me.AdxRibbonSeparator4)
        Me.AdxRibbonGroup1.Controls.Add(Me.AdxRibbonLabel3)
        Me.AdxRibbonGroup1.Controls.Add(Me.AdxRibbonLabel5)
        Me.AdxRibbonGroup1.Controls.Add(Me.AdxRibbonLabel4)
        Me.AdxRibbonGroup1.Controls.Add(Me.AdxRibbonDialogBoxLauncher1)
        Me.AdxRibbonGroup1.Id = "adxRibbonGroup_5126990e665a40d2a7b26d2b03300090"
        Me.AdxRibbonGroup1.Image = 0
        Me.AdxRibbonGroup1.ImageList = Me.ImageList1
        Me.AdxRibbonGroup1.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonGroup1.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton52
        '
        Me.AdxRibbonButton52.Caption = "MelmeTor"
        Me.AdxRibbonButton52.Id = "adxRibbonButton_fa3419fa0da14215bc9f296eb685a1e4"
        Me.AdxRibbonButton52.Image = 9
        Me.AdxRibbonButton52.ImageList = Me.ImageList1
        Me.AdxRibbonButton52.ImageTransparentColor = System.Drawing.Color.White
        Me.AdxRibbonButton52.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton52.ScreenTip = "Go To MelmeTor"
        Me.AdxRibbonButton52.Size = AddinExpress.MSO.ADXRibbonXControlSize.Large
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "$this.Icon.ico")
        Me.ImageList1.Images.SetKeyName(1, "searchIcon.jpg")
        Me.ImageList1.Images.SetKeyName(2, "Screen Shot 2015-03-22 at 9.03.03 AM.png")
        Me.ImageList1.Images.SetKeyName(3, "Line-chart-icon.png")
        Me.ImageList1.Images.SetKeyName(4, "List.png")
        Me.ImageList1.Images.SetKeyName(5, "Economy.png")
        Me.ImageList1.Images.SetKeyName(6, "questionmark.png")
        Me.ImageList1.Images.SetKeyName(7, "Excel icon.png")
        Me.ImageList1.Images.SetKeyName(8, "EIA_logo.jpg")
        Me.ImageList1.Images.SetKeyName(9, "Screen Shot 2015-03-22 at 9.03.03 AM (1).png")
        Me.ImageList1.Images.SetKeyName(10, "newspaper.png")
        Me.ImageList1.Images.SetKeyName(11, "BOE Logo.jpg")
        Me.ImageList1.Images.SetKeyName(12, "fedreserve.gif")
        Me.ImageList1.Images.SetKeyName(13, "IMF_4.jpg")
        Me.ImageList1.Images.SetKeyName(14, "Oil101_new.jpg")
        Me.ImageList1.Images.SetKeyName(15, "oilwell.png")
        Me.ImageList1.Images.SetKeyName(16, "au.png")
        Me.ImageList1.Images.SetKeyName(17, "analytics-icon.png")
        Me.ImageList1.Images.SetKeyName(18, "Options.png")
        Me.ImageList1.Images.SetKeyName(19, "list icon.png")
        Me.ImageList1.Images.SetKeyName(20, "normal curve.png")
        Me.ImageList1.Images.SetKeyName(21, "br.png")
        Me.ImageList1.Images.SetKeyName(22, "ca.png")
        Me.ImageList1.Images.SetKeyName(23, "cn.png")
        Me.ImageList1.Images.SetKeyName(24, "fr.png")
        Me.ImageList1.Images.SetKeyName(25, "de.png")
        Me.ImageList1.Images.SetKeyName(26, "in.png")
        Me.ImageList1.Images.SetKeyName(27, "jp.png")
        Me.ImageList1.Images.SetKeyName(28, "us.png")
        Me.ImageList1.Images.SetKeyName(29, "gb.png")
        Me.ImageList1.Images.SetKeyName(30, "the greeks.jpg")
        Me.ImageList1.Images.SetKeyName(31, "delta.png")
        Me.ImageList1.Images.SetKeyName(32, "gamma.png")
        Me.ImageList1.Images.SetKeyName(33, "vega.png")
        Me.ImageList1.Images.SetKeyName(34, "gamma.gif")
        Me.ImageList1.Images.SetKeyName(35, "theta.png")
        Me.ImageList1.Images.SetKeyName(36, "Greek_lc_rho.png")
        Me.ImageList1.Images.SetKeyName(37, "Greek_uc_rho.png")
        Me.ImageList1.Images.SetKeyName(38, "second derivative.jpg")
        Me.ImageList1.Images.SetKeyName(39, "d3.jpg")
        Me.ImageList1.Images.SetKeyName(40, "secondder.gif")
        Me.ImageList1.Images.SetKeyName(41, "calc.png")
        Me.ImageList1.Images.SetKeyName(42, "VWAP.jpg")
        Me.ImageList1.Images.SetKeyName(43, "Tools.png")
        Me.ImageList1.Images.SetKeyName(44, "NC.png")
        Me.ImageList1.Images.SetKeyName(45, "Chain.png")
        Me.ImageList1.Images.SetKeyName(46, "partial der.png")
        Me.ImageList1.Images.SetKeyName(47, "CORP.png")
        Me.ImageList1.Images.SetKeyName(48, "risk.png")
        Me.ImageList1.Images.SetKeyName(49, "VaR.jpg")
        Me.ImageList1.Images.SetKeyName(50, "Graph.jpg")
        Me.ImageList1.Images.SetKeyName(51, "stock.png")
        Me.ImageList1.Images.SetKeyName(52, "US-FederalReserveSystem-Seal.svg.png")
        '
        'AdxRibbonSeparator1
        '
        Me.AdxRibbonSeparator1.Id = "adxRibbonSeparator_9710ea1d27ba483f9e37661ddf396dd3"
        Me.AdxRibbonSeparator1.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1787
        '
        Me.AdxRibbonButton1787.Caption = "Function Builder"
        Me.AdxRibbonButton1787.Id = "adxRibbonButton_f845e49f12da4b0f96ad9b40cbea4d39"
        Me.AdxRibbonButton1787.Image = 10
        Me.AdxRibbonButton1787.ImageList = Me.ImageList2
        Me.AdxRibbonButton1787.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.AdxRibbonButton1787.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1787.Size = AddinExpress.MSO.ADXRibbonXControlSize.Large
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "info.png")
        Me.ImageList2.Images.SetKeyName(1, "symbology.jpg")
        Me.ImageList2.Images.SetKeyName(2, "template1.png")
        Me.ImageList2.Images.SetKeyName(3, "home.png")
        Me.ImageList2.Images.SetKeyName(4, "indicator.png")
        Me.ImageList2.Images.SetKeyName(5, "adjust-horizontal-icon.png")
        Me.ImageList2.Images.SetKeyName(6, "screener.png")
        Me.ImageList2.Images.SetKeyName(7, "Account and Control.png")
        Me.ImageList2.Images.SetKeyName(8, "estimates.png")
        Me.ImageList2.Images.SetKeyName(9, "Scale-icon.png")
        Me.ImageList2.Images.SetKeyName(10, "function.png")
        Me.ImageList2.Images.SetKeyName(11, "rating-clipart-12161808711279956059sample_artist_icon_graphics.svg.med.p" & _
        "ng")
        Me.ImageList2.Images.SetKeyName(12, "transactionsAndOwnership.png")
        '
        'AdxRibbonMenu6
        '
        Me.AdxRibbonMenu6.Caption = "Search"
        Me.AdxRibbonMenu6.Controls.Add(Me.AdxRibbonMenuSeparator5)
        Me.AdxRibbonMenu6.Controls.Add(Me.AdxRibbonButton1)
        Me.AdxRibbonMenu6.Controls.Add(Me.AdxRibbonMenuSeparator6)
        Me.AdxRibbonMenu6.Controls.Add(Me.AdxRibbonButton1046)
        Me.AdxRibbonMenu6.Controls.Add(Me.AdxRibbonButton1047)
        Me.AdxRibbonMenu6.Controls.Add(Me.AdxRibbonButton1048)
        Me.AdxRibbonMenu6.Controls.Add(Me.AdxRibbonButton1049)
        Me.AdxRibbonMenu6.Controls.Add(Me.AdxRibbonButton1786)
        Me.AdxRibbonMenu6.Id = "adxRibbonMenu_8e3434f28ee44facbed2807d3c71c754"
        Me.AdxRibbonMenu6.Image = 1
        Me.AdxRibbonMenu6.ImageList = Me.ImageList5
        Me.AdxRibbonMenu6.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.AdxRibbonMenu6.ItemSize = AddinExpress.MSO.ADXRibbonXItemSize.Large
        Me.AdxRibbonMenu6.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonMenu6.ScreenTip = "Search MelmeTor for a Ticker"
        Me.AdxRibbonMenu6.Size = AddinExpress.MSO.ADXRibbonXControlSize.Large
        '
        'AdxRibbonMenuSeparator5
        '
        Me.AdxRibbonMenuSeparator5.Caption = "Search for Ticker Symbol"
        Me.AdxRibbonMenuSeparator5.Id = "adxRibbonMenuSeparator_a3070b9d27534a33a1969989bb1b03ca"
        Me.AdxRibbonMenuSeparator5.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1
        '
        Me.AdxRibbonButton1.Caption = "Search For Financial Instrument Ticker"
        Me.AdxRibbonButton1.Id = "adxRibbonButton_39c1f27860434c69a6b833cac0109baf"
        Me.AdxRibbonButton1.Image = 17
        Me.AdxRibbonButton1.ImageList = Me.ImageList1
        Me.AdxRibbonButton1.ImageTransparentColor = System.Drawing.Color.White
        Me.AdxRibbonButton1.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.AdxRibbonButton1.ScreenTip = "Launch Search"
        '
        'AdxRibbonMenuSeparator6
        '
        Me.AdxRibbonMenuSeparator6.Caption = "Other"
        Me.AdxRibbonMenuSeparator6.Id = "adxRibbonMenuSeparator_4846742df9c24202af875e0516135a81"
        Me.AdxRibbonMenuSeparator6.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1046
        '
        Me.AdxRibbonButton1046.Caption = "All Available Real-Time Fields"
        Me.AdxRibbonButton1046.Id = "adxRibbonButton_513494741e6242cb971b2f975e46f145"
        Me.AdxRibbonButton1046.Image = 3
        Me.AdxRibbonButton1046.ImageList = Me.ImageList1
        Me.AdxRibbonButton1046.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.AdxRibbonButton1046.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1047
        '
        Me.AdxRibbonButton1047.Caption = "All Available Historical Data Fields"
        Me.AdxRibbonButton1047.Id = "adxRibbonButton_7c708107152840a6bdde09e6dee78ad4"
        Me.AdxRibbonButton1047.Image = 4
        Me.AdxRibbonButton1047.ImageList = Me.ImageList1
        Me.AdxRibbonButton1047.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.AdxRibbonButton1047.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1048
        '
        Me.AdxRibbonButton1048.Caption = "All Available Economic Fields"
        Me.AdxRibbonButton1048.Id = "adxRibbonButton_0970c6a71ad84dfab43be7963e8af654"
        Me.AdxRibbonButton1048.Image = 5
        Me.AdxRibbonButton1048.ImageList = Me.ImageList1
        Me.AdxRibbonButton1048.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.AdxRibbonButton1048.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1049
        '
        Me.AdxRibbonButton1049.Caption = "All Available Commodity Fields"
        Me.AdxRibbonButton1049.Id = "adxRibbonButton_316955b828b84b6096dd6a5af120ee3d"
        Me.AdxRibbonButton1049.Image = 15
        Me.AdxRibbonButton1049.ImageList = Me.ImageList1
        Me.AdxRibbonButton1049.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.AdxRibbonButton1049.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'AdxRibbonButton1786
        '
        Me.AdxRibbonButton1786.Caption = "Search for Available Fields"
        Me.AdxRibbonButton1786.Id = "adxRibbonButton_ea686ea29d5f414ca3ed394117694bf5"
        Me.AdxRibbonButton1786.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.AdxRibbonButton1786.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'ImageList5
        '
        Me.ImageList5.ImageStream = CType(resources.GetObject("ImageList5.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList5.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList5.Images.SetKeyName(0, "icon.png")
        Me.ImageList5.Images.SetKeyName(1, "search icon.png")
        '
        'AdxRibbonSeparator5
        '
        Me.AdxRibbonSeparator5.Id = "adxRibbonSeparator_7528d9f4f99746db80a0f362061035b3"
        Me.AdxRibbonSeparator5.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        '
        'RTDfields
        '
        Me.RTDfields.Caption = "Real Time Data Fields"
        Me.RTDfields.Controls.Add(Me.AdxRibbonMenu9)
        Me.RTDfields.Controls.Add(Me.AdxRibbonMenu10)
        Me.RTDfields.Controls.Add(Me.AdxRibbonMenu12)
        Me.RTDfields.Controls.Add(Me.AdxRibbonMenu11)
        Me.RTDfields.Controls.Add(Me.AdxRibbonMenu152)
        Me.RTDfields.Controls.Add(Me.AdxRibbonMenuSeparator2)
        Me.RTDfields.Controls.Add(Me.AdxRibbonMenu90)
        Me.RTDfields.Controls.Add(Me.AdxRibbonButton376)
        Me.RTDfields.Id = "adxRibbonMenu_bf790333c4fa4b7ba392c1e5a7607d9f"
        Me.RTDfields.Image = 3
        Me.RTDfields.ImageList = Me.ImageList1
        Me.RTDfields.ImageTransparentColor = System.Drawing.Color.LightGray
        Me.RTDfields.ItemSize = AddinExpress.MSO.ADXRibbonXItemSize.Large
        Me.RTDfields.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.RTDfields.ScreenTip = "Access Real Time Data Points on a Particular Ticker"
        Me.RTDfields.Size = AddinExpress.MSO.ADXRibbonXControlSize.Large
        Me.RTDfields.SuperTip = "=RealtimeData(Symbol, Field)"
        '
        'AdxRibbonMenu9
        '
        Me.AdxRibbonMenu9.Caption = "Most Common Real Time Data"
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton49)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton59)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton60)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton61)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton62)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton63)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton1645)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton1646)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton105)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton366)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton350)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton344)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton64)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton1801)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton1795)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton347)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton65)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton66)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton1808)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton67)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton69)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton70)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton71)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton72)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton73)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton74)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton1809)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton75)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton76)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton77)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton78)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton79)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton80)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton81)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton82)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton83)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton84)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton85)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton86)
        Me.AdxRibbonMenu9.Controls.Add(Me.AdxRibbonButton87)
    End Sub
#End Region

End Class
