Partial Class GP
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GP))
        Me.SeitlichL0 = New System.Windows.Forms.PictureBox()
        Me.SeitlichL1 = New System.Windows.Forms.PictureBox()
        Me.SeitlichL2 = New System.Windows.Forms.PictureBox()
        Me.SeitlichL3 = New System.Windows.Forms.PictureBox()
        Me.SeitlichL4 = New System.Windows.Forms.PictureBox()
        Me.SeitlichL5 = New System.Windows.Forms.PictureBox()
        Me.SeitlichL6 = New System.Windows.Forms.PictureBox()
        Me.SeitlichL7 = New System.Windows.Forms.PictureBox()
        Me.SeitlichL8 = New System.Windows.Forms.PictureBox()
        Me.SeitlichL9 = New System.Windows.Forms.PictureBox()
        Me.SeitlichL10 = New System.Windows.Forms.PictureBox()
        Me.SeitlichL11 = New System.Windows.Forms.PictureBox()
        Me.SeitlichL12 = New System.Windows.Forms.PictureBox()
        Me.SeitlichL13 = New System.Windows.Forms.PictureBox()
        Me.SeitlichL14 = New System.Windows.Forms.PictureBox()
        Me.SeitlichL15 = New System.Windows.Forms.PictureBox()
        Me.SeitlichL16 = New System.Windows.Forms.PictureBox()
        Me.SeitlichL17 = New System.Windows.Forms.PictureBox()
        Me.SeitlichL18 = New System.Windows.Forms.PictureBox()
        Me.SeitlichL19 = New System.Windows.Forms.PictureBox()
        Me.SeitlichL20 = New System.Windows.Forms.PictureBox()
        Me.SeitlichL21 = New System.Windows.Forms.PictureBox()
        Me.SeitlichL22 = New System.Windows.Forms.PictureBox()
        Me.SeitlichL23 = New System.Windows.Forms.PictureBox()
        Me.SeitlichL24 = New System.Windows.Forms.PictureBox()
        Me.SeitlichL25 = New System.Windows.Forms.PictureBox()
        Me.SeitlichL26 = New System.Windows.Forms.PictureBox()
        Me.SeitlichL27 = New System.Windows.Forms.PictureBox()
        Me.SeitlichL28 = New System.Windows.Forms.PictureBox()
        Me.SeitlichL29 = New System.Windows.Forms.PictureBox()
        Me.SeitlichL30 = New System.Windows.Forms.PictureBox()
        Me.SeitlichR30 = New System.Windows.Forms.PictureBox()
        Me.SeitlichR29 = New System.Windows.Forms.PictureBox()
        Me.SeitlichR28 = New System.Windows.Forms.PictureBox()
        Me.SeitlichR27 = New System.Windows.Forms.PictureBox()
        Me.SeitlichR26 = New System.Windows.Forms.PictureBox()
        Me.SeitlichR25 = New System.Windows.Forms.PictureBox()
        Me.SeitlichR24 = New System.Windows.Forms.PictureBox()
        Me.SeitlichR23 = New System.Windows.Forms.PictureBox()
        Me.SeitlichR22 = New System.Windows.Forms.PictureBox()
        Me.SeitlichR21 = New System.Windows.Forms.PictureBox()
        Me.SeitlichR20 = New System.Windows.Forms.PictureBox()
        Me.SeitlichR19 = New System.Windows.Forms.PictureBox()
        Me.SeitlichR18 = New System.Windows.Forms.PictureBox()
        Me.SeitlichR17 = New System.Windows.Forms.PictureBox()
        Me.SeitlichR16 = New System.Windows.Forms.PictureBox()
        Me.SeitlichR15 = New System.Windows.Forms.PictureBox()
        Me.SeitlichR14 = New System.Windows.Forms.PictureBox()
        Me.SeitlichR13 = New System.Windows.Forms.PictureBox()
        Me.SeitlichR12 = New System.Windows.Forms.PictureBox()
        Me.SeitlichR11 = New System.Windows.Forms.PictureBox()
        Me.SeitlichR10 = New System.Windows.Forms.PictureBox()
        Me.SeitlichR9 = New System.Windows.Forms.PictureBox()
        Me.SeitlichR8 = New System.Windows.Forms.PictureBox()
        Me.SeitlichR7 = New System.Windows.Forms.PictureBox()
        Me.SeitlichR6 = New System.Windows.Forms.PictureBox()
        Me.SeitlichR5 = New System.Windows.Forms.PictureBox()
        Me.SeitlichR4 = New System.Windows.Forms.PictureBox()
        Me.SeitlichR3 = New System.Windows.Forms.PictureBox()
        Me.SeitlichR2 = New System.Windows.Forms.PictureBox()
        Me.SeitlichR1 = New System.Windows.Forms.PictureBox()
        Me.SeitlichR0 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.vor0 = New System.Windows.Forms.PictureBox()
        Me.vor1 = New System.Windows.Forms.PictureBox()
        Me.vor2 = New System.Windows.Forms.PictureBox()
        Me.vor3 = New System.Windows.Forms.PictureBox()
        Me.vor4 = New System.Windows.Forms.PictureBox()
        Me.vor5 = New System.Windows.Forms.PictureBox()
        Me.vor6 = New System.Windows.Forms.PictureBox()
        Me.vor7 = New System.Windows.Forms.PictureBox()
        Me.vor8 = New System.Windows.Forms.PictureBox()
        Me.vor9 = New System.Windows.Forms.PictureBox()
        Me.vor19 = New System.Windows.Forms.PictureBox()
        Me.vor18 = New System.Windows.Forms.PictureBox()
        Me.vor17 = New System.Windows.Forms.PictureBox()
        Me.vor16 = New System.Windows.Forms.PictureBox()
        Me.vor15 = New System.Windows.Forms.PictureBox()
        Me.vor14 = New System.Windows.Forms.PictureBox()
        Me.vor13 = New System.Windows.Forms.PictureBox()
        Me.vor12 = New System.Windows.Forms.PictureBox()
        Me.vor11 = New System.Windows.Forms.PictureBox()
        Me.vor10 = New System.Windows.Forms.PictureBox()
        Me.vor29 = New System.Windows.Forms.PictureBox()
        Me.vor28 = New System.Windows.Forms.PictureBox()
        Me.vor27 = New System.Windows.Forms.PictureBox()
        Me.vor26 = New System.Windows.Forms.PictureBox()
        Me.vor25 = New System.Windows.Forms.PictureBox()
        Me.vor24 = New System.Windows.Forms.PictureBox()
        Me.vor23 = New System.Windows.Forms.PictureBox()
        Me.vor22 = New System.Windows.Forms.PictureBox()
        Me.vor21 = New System.Windows.Forms.PictureBox()
        Me.vor20 = New System.Windows.Forms.PictureBox()
        Me.vor30 = New System.Windows.Forms.PictureBox()
        Me.rueck30 = New System.Windows.Forms.PictureBox()
        Me.rueck29 = New System.Windows.Forms.PictureBox()
        Me.rueck28 = New System.Windows.Forms.PictureBox()
        Me.rueck27 = New System.Windows.Forms.PictureBox()
        Me.rueck26 = New System.Windows.Forms.PictureBox()
        Me.rueck25 = New System.Windows.Forms.PictureBox()
        Me.rueck24 = New System.Windows.Forms.PictureBox()
        Me.rueck23 = New System.Windows.Forms.PictureBox()
        Me.rueck22 = New System.Windows.Forms.PictureBox()
        Me.rueck21 = New System.Windows.Forms.PictureBox()
        Me.rueck20 = New System.Windows.Forms.PictureBox()
        Me.rueck19 = New System.Windows.Forms.PictureBox()
        Me.rueck18 = New System.Windows.Forms.PictureBox()
        Me.rueck17 = New System.Windows.Forms.PictureBox()
        Me.rueck16 = New System.Windows.Forms.PictureBox()
        Me.rueck15 = New System.Windows.Forms.PictureBox()
        Me.rueck14 = New System.Windows.Forms.PictureBox()
        Me.rueck13 = New System.Windows.Forms.PictureBox()
        Me.rueck12 = New System.Windows.Forms.PictureBox()
        Me.rueck11 = New System.Windows.Forms.PictureBox()
        Me.rueck10 = New System.Windows.Forms.PictureBox()
        Me.rueck9 = New System.Windows.Forms.PictureBox()
        Me.rueck8 = New System.Windows.Forms.PictureBox()
        Me.rueck7 = New System.Windows.Forms.PictureBox()
        Me.rueck6 = New System.Windows.Forms.PictureBox()
        Me.rueck5 = New System.Windows.Forms.PictureBox()
        Me.rueck4 = New System.Windows.Forms.PictureBox()
        Me.rueck3 = New System.Windows.Forms.PictureBox()
        Me.rueck2 = New System.Windows.Forms.PictureBox()
        Me.rueck1 = New System.Windows.Forms.PictureBox()
        Me.rueck0 = New System.Windows.Forms.PictureBox()
        Me.oben150 = New System.Windows.Forms.PictureBox()
        Me.oben145 = New System.Windows.Forms.PictureBox()
        Me.oben140 = New System.Windows.Forms.PictureBox()
        Me.oben135 = New System.Windows.Forms.PictureBox()
        Me.oben130 = New System.Windows.Forms.PictureBox()
        Me.oben125 = New System.Windows.Forms.PictureBox()
        Me.oben120 = New System.Windows.Forms.PictureBox()
        Me.oben115 = New System.Windows.Forms.PictureBox()
        Me.oben110 = New System.Windows.Forms.PictureBox()
        Me.oben105 = New System.Windows.Forms.PictureBox()
        Me.oben100 = New System.Windows.Forms.PictureBox()
        Me.oben95 = New System.Windows.Forms.PictureBox()
        Me.oben90 = New System.Windows.Forms.PictureBox()
        Me.oben85 = New System.Windows.Forms.PictureBox()
        Me.oben80 = New System.Windows.Forms.PictureBox()
        Me.oben75 = New System.Windows.Forms.PictureBox()
        Me.oben70 = New System.Windows.Forms.PictureBox()
        Me.oben65 = New System.Windows.Forms.PictureBox()
        Me.oben60 = New System.Windows.Forms.PictureBox()
        Me.oben55 = New System.Windows.Forms.PictureBox()
        Me.oben50 = New System.Windows.Forms.PictureBox()
        Me.oben45 = New System.Windows.Forms.PictureBox()
        Me.oben40 = New System.Windows.Forms.PictureBox()
        Me.oben35 = New System.Windows.Forms.PictureBox()
        Me.oben30 = New System.Windows.Forms.PictureBox()
        Me.oben25 = New System.Windows.Forms.PictureBox()
        Me.oben20 = New System.Windows.Forms.PictureBox()
        Me.oben15 = New System.Windows.Forms.PictureBox()
        Me.oben10 = New System.Windows.Forms.PictureBox()
        Me.oben5 = New System.Windows.Forms.PictureBox()
        Me.oben0 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.oben180 = New System.Windows.Forms.PictureBox()
        Me.oben175 = New System.Windows.Forms.PictureBox()
        Me.oben170 = New System.Windows.Forms.PictureBox()
        Me.oben165 = New System.Windows.Forms.PictureBox()
        Me.oben160 = New System.Windows.Forms.PictureBox()
        Me.oben155 = New System.Windows.Forms.PictureBox()
        Me.obenM180 = New System.Windows.Forms.PictureBox()
        Me.obenM175 = New System.Windows.Forms.PictureBox()
        Me.obenM170 = New System.Windows.Forms.PictureBox()
        Me.obenM165 = New System.Windows.Forms.PictureBox()
        Me.obenM160 = New System.Windows.Forms.PictureBox()
        Me.obenM155 = New System.Windows.Forms.PictureBox()
        Me.obenM150 = New System.Windows.Forms.PictureBox()
        Me.obenM145 = New System.Windows.Forms.PictureBox()
        Me.obenM140 = New System.Windows.Forms.PictureBox()
        Me.obenM135 = New System.Windows.Forms.PictureBox()
        Me.obenM130 = New System.Windows.Forms.PictureBox()
        Me.obenM125 = New System.Windows.Forms.PictureBox()
        Me.obenM120 = New System.Windows.Forms.PictureBox()
        Me.obenM115 = New System.Windows.Forms.PictureBox()
        Me.obenM110 = New System.Windows.Forms.PictureBox()
        Me.obenM105 = New System.Windows.Forms.PictureBox()
        Me.obenM100 = New System.Windows.Forms.PictureBox()
        Me.obenM95 = New System.Windows.Forms.PictureBox()
        Me.obenM90 = New System.Windows.Forms.PictureBox()
        Me.obenM85 = New System.Windows.Forms.PictureBox()
        Me.obenM80 = New System.Windows.Forms.PictureBox()
        Me.obenM75 = New System.Windows.Forms.PictureBox()
        Me.obenM70 = New System.Windows.Forms.PictureBox()
        Me.obenM65 = New System.Windows.Forms.PictureBox()
        Me.obenM60 = New System.Windows.Forms.PictureBox()
        Me.obenM55 = New System.Windows.Forms.PictureBox()
        Me.obenM50 = New System.Windows.Forms.PictureBox()
        Me.obenM45 = New System.Windows.Forms.PictureBox()
        Me.obenM40 = New System.Windows.Forms.PictureBox()
        Me.obenM35 = New System.Windows.Forms.PictureBox()
        Me.obenM30 = New System.Windows.Forms.PictureBox()
        Me.obenM25 = New System.Windows.Forms.PictureBox()
        Me.obenM20 = New System.Windows.Forms.PictureBox()
        Me.obenM15 = New System.Windows.Forms.PictureBox()
        Me.obenM10 = New System.Windows.Forms.PictureBox()
        Me.obenM5 = New System.Windows.Forms.PictureBox()
        Me.obenM0 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.SeitlichL0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichL2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichL3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichL4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichL5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichL6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichL7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichL8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichL9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichL10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichL11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichL12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichL13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichL14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichL15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichL16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichL17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichL18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichL19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichL20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichL21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichL22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichL23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichL24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichL25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichL26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichL27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichL28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichL29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichL30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichR30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichR29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichR28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichR27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichR26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichR25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichR24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichR23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichR22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichR21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichR20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichR19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichR18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichR17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichR16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichR15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichR14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichR13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichR12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichR11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichR10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichR9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichR8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichR7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichR6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichR5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichR4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichR3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichR2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichR1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeitlichR0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vor0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vor3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vor4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vor5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vor6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vor7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vor8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vor9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vor19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vor18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vor17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vor16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vor15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vor14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vor13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vor12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vor11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vor10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vor29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vor28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vor27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vor26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vor25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vor24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vor23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vor22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vor21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vor20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vor30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rueck30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rueck29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rueck28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rueck27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rueck26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rueck25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rueck24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rueck23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rueck22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rueck21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rueck20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rueck19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rueck18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rueck17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rueck16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rueck15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rueck14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rueck13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rueck12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rueck11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rueck10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rueck9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rueck8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rueck7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rueck6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rueck5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rueck4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rueck3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rueck2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rueck1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rueck0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oben155, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM155, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.obenM0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SeitlichL0
        '
        Me.SeitlichL0.BackgroundImage = CType(resources.GetObject("SeitlichL0.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichL0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichL0.Location = New System.Drawing.Point(684, 209)
        Me.SeitlichL0.Name = "SeitlichL0"
        Me.SeitlichL0.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichL0.TabIndex = 0
        Me.SeitlichL0.TabStop = False
        Me.SeitlichL0.Visible = False
        '
        'SeitlichL1
        '
        Me.SeitlichL1.BackgroundImage = CType(resources.GetObject("SeitlichL1.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichL1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichL1.Location = New System.Drawing.Point(743, 209)
        Me.SeitlichL1.Name = "SeitlichL1"
        Me.SeitlichL1.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichL1.TabIndex = 1
        Me.SeitlichL1.TabStop = False
        Me.SeitlichL1.Visible = False
        '
        'SeitlichL2
        '
        Me.SeitlichL2.BackgroundImage = CType(resources.GetObject("SeitlichL2.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichL2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichL2.Location = New System.Drawing.Point(802, 209)
        Me.SeitlichL2.Name = "SeitlichL2"
        Me.SeitlichL2.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichL2.TabIndex = 2
        Me.SeitlichL2.TabStop = False
        Me.SeitlichL2.Visible = False
        '
        'SeitlichL3
        '
        Me.SeitlichL3.BackgroundImage = CType(resources.GetObject("SeitlichL3.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichL3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichL3.Location = New System.Drawing.Point(861, 209)
        Me.SeitlichL3.Name = "SeitlichL3"
        Me.SeitlichL3.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichL3.TabIndex = 3
        Me.SeitlichL3.TabStop = False
        Me.SeitlichL3.Visible = False
        '
        'SeitlichL4
        '
        Me.SeitlichL4.BackgroundImage = CType(resources.GetObject("SeitlichL4.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichL4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichL4.Location = New System.Drawing.Point(920, 209)
        Me.SeitlichL4.Name = "SeitlichL4"
        Me.SeitlichL4.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichL4.TabIndex = 4
        Me.SeitlichL4.TabStop = False
        Me.SeitlichL4.Visible = False
        '
        'SeitlichL5
        '
        Me.SeitlichL5.BackgroundImage = CType(resources.GetObject("SeitlichL5.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichL5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichL5.Location = New System.Drawing.Point(979, 209)
        Me.SeitlichL5.Name = "SeitlichL5"
        Me.SeitlichL5.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichL5.TabIndex = 5
        Me.SeitlichL5.TabStop = False
        Me.SeitlichL5.Visible = False
        '
        'SeitlichL6
        '
        Me.SeitlichL6.BackgroundImage = CType(resources.GetObject("SeitlichL6.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichL6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichL6.Location = New System.Drawing.Point(1038, 209)
        Me.SeitlichL6.Name = "SeitlichL6"
        Me.SeitlichL6.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichL6.TabIndex = 6
        Me.SeitlichL6.TabStop = False
        Me.SeitlichL6.Visible = False
        '
        'SeitlichL7
        '
        Me.SeitlichL7.BackgroundImage = CType(resources.GetObject("SeitlichL7.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichL7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichL7.Location = New System.Drawing.Point(1097, 209)
        Me.SeitlichL7.Name = "SeitlichL7"
        Me.SeitlichL7.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichL7.TabIndex = 7
        Me.SeitlichL7.TabStop = False
        Me.SeitlichL7.Visible = False
        '
        'SeitlichL8
        '
        Me.SeitlichL8.BackgroundImage = CType(resources.GetObject("SeitlichL8.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichL8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichL8.Location = New System.Drawing.Point(1156, 209)
        Me.SeitlichL8.Name = "SeitlichL8"
        Me.SeitlichL8.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichL8.TabIndex = 8
        Me.SeitlichL8.TabStop = False
        Me.SeitlichL8.Visible = False
        '
        'SeitlichL9
        '
        Me.SeitlichL9.BackgroundImage = CType(resources.GetObject("SeitlichL9.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichL9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichL9.Location = New System.Drawing.Point(1215, 209)
        Me.SeitlichL9.Name = "SeitlichL9"
        Me.SeitlichL9.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichL9.TabIndex = 9
        Me.SeitlichL9.TabStop = False
        Me.SeitlichL9.Visible = False
        '
        'SeitlichL10
        '
        Me.SeitlichL10.BackgroundImage = CType(resources.GetObject("SeitlichL10.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichL10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichL10.Location = New System.Drawing.Point(684, 263)
        Me.SeitlichL10.Name = "SeitlichL10"
        Me.SeitlichL10.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichL10.TabIndex = 10
        Me.SeitlichL10.TabStop = False
        Me.SeitlichL10.Visible = False
        '
        'SeitlichL11
        '
        Me.SeitlichL11.BackgroundImage = CType(resources.GetObject("SeitlichL11.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichL11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichL11.Location = New System.Drawing.Point(743, 263)
        Me.SeitlichL11.Name = "SeitlichL11"
        Me.SeitlichL11.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichL11.TabIndex = 11
        Me.SeitlichL11.TabStop = False
        Me.SeitlichL11.Visible = False
        '
        'SeitlichL12
        '
        Me.SeitlichL12.BackgroundImage = CType(resources.GetObject("SeitlichL12.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichL12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichL12.Location = New System.Drawing.Point(802, 263)
        Me.SeitlichL12.Name = "SeitlichL12"
        Me.SeitlichL12.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichL12.TabIndex = 12
        Me.SeitlichL12.TabStop = False
        Me.SeitlichL12.Visible = False
        '
        'SeitlichL13
        '
        Me.SeitlichL13.BackgroundImage = CType(resources.GetObject("SeitlichL13.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichL13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichL13.Location = New System.Drawing.Point(861, 263)
        Me.SeitlichL13.Name = "SeitlichL13"
        Me.SeitlichL13.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichL13.TabIndex = 13
        Me.SeitlichL13.TabStop = False
        Me.SeitlichL13.Visible = False
        '
        'SeitlichL14
        '
        Me.SeitlichL14.BackgroundImage = CType(resources.GetObject("SeitlichL14.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichL14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichL14.Location = New System.Drawing.Point(920, 263)
        Me.SeitlichL14.Name = "SeitlichL14"
        Me.SeitlichL14.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichL14.TabIndex = 14
        Me.SeitlichL14.TabStop = False
        Me.SeitlichL14.Visible = False
        '
        'SeitlichL15
        '
        Me.SeitlichL15.BackgroundImage = CType(resources.GetObject("SeitlichL15.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichL15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichL15.Location = New System.Drawing.Point(979, 263)
        Me.SeitlichL15.Name = "SeitlichL15"
        Me.SeitlichL15.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichL15.TabIndex = 15
        Me.SeitlichL15.TabStop = False
        Me.SeitlichL15.Visible = False
        '
        'SeitlichL16
        '
        Me.SeitlichL16.BackgroundImage = CType(resources.GetObject("SeitlichL16.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichL16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichL16.Location = New System.Drawing.Point(1038, 263)
        Me.SeitlichL16.Name = "SeitlichL16"
        Me.SeitlichL16.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichL16.TabIndex = 16
        Me.SeitlichL16.TabStop = False
        Me.SeitlichL16.Visible = False
        '
        'SeitlichL17
        '
        Me.SeitlichL17.BackgroundImage = CType(resources.GetObject("SeitlichL17.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichL17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichL17.Location = New System.Drawing.Point(1097, 263)
        Me.SeitlichL17.Name = "SeitlichL17"
        Me.SeitlichL17.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichL17.TabIndex = 17
        Me.SeitlichL17.TabStop = False
        Me.SeitlichL17.Visible = False
        '
        'SeitlichL18
        '
        Me.SeitlichL18.BackgroundImage = CType(resources.GetObject("SeitlichL18.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichL18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichL18.Location = New System.Drawing.Point(1156, 263)
        Me.SeitlichL18.Name = "SeitlichL18"
        Me.SeitlichL18.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichL18.TabIndex = 18
        Me.SeitlichL18.TabStop = False
        Me.SeitlichL18.Visible = False
        '
        'SeitlichL19
        '
        Me.SeitlichL19.BackgroundImage = CType(resources.GetObject("SeitlichL19.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichL19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichL19.Location = New System.Drawing.Point(1215, 263)
        Me.SeitlichL19.Name = "SeitlichL19"
        Me.SeitlichL19.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichL19.TabIndex = 19
        Me.SeitlichL19.TabStop = False
        Me.SeitlichL19.Visible = False
        '
        'SeitlichL20
        '
        Me.SeitlichL20.BackgroundImage = CType(resources.GetObject("SeitlichL20.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichL20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichL20.Location = New System.Drawing.Point(684, 317)
        Me.SeitlichL20.Name = "SeitlichL20"
        Me.SeitlichL20.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichL20.TabIndex = 20
        Me.SeitlichL20.TabStop = False
        Me.SeitlichL20.Visible = False
        '
        'SeitlichL21
        '
        Me.SeitlichL21.BackgroundImage = CType(resources.GetObject("SeitlichL21.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichL21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichL21.Location = New System.Drawing.Point(743, 317)
        Me.SeitlichL21.Name = "SeitlichL21"
        Me.SeitlichL21.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichL21.TabIndex = 21
        Me.SeitlichL21.TabStop = False
        Me.SeitlichL21.Visible = False
        '
        'SeitlichL22
        '
        Me.SeitlichL22.BackgroundImage = CType(resources.GetObject("SeitlichL22.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichL22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichL22.Location = New System.Drawing.Point(802, 317)
        Me.SeitlichL22.Name = "SeitlichL22"
        Me.SeitlichL22.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichL22.TabIndex = 22
        Me.SeitlichL22.TabStop = False
        Me.SeitlichL22.Visible = False
        '
        'SeitlichL23
        '
        Me.SeitlichL23.BackgroundImage = CType(resources.GetObject("SeitlichL23.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichL23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichL23.Location = New System.Drawing.Point(861, 317)
        Me.SeitlichL23.Name = "SeitlichL23"
        Me.SeitlichL23.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichL23.TabIndex = 23
        Me.SeitlichL23.TabStop = False
        Me.SeitlichL23.Visible = False
        '
        'SeitlichL24
        '
        Me.SeitlichL24.BackgroundImage = CType(resources.GetObject("SeitlichL24.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichL24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichL24.Location = New System.Drawing.Point(920, 317)
        Me.SeitlichL24.Name = "SeitlichL24"
        Me.SeitlichL24.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichL24.TabIndex = 24
        Me.SeitlichL24.TabStop = False
        Me.SeitlichL24.Visible = False
        '
        'SeitlichL25
        '
        Me.SeitlichL25.BackgroundImage = CType(resources.GetObject("SeitlichL25.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichL25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichL25.Location = New System.Drawing.Point(979, 317)
        Me.SeitlichL25.Name = "SeitlichL25"
        Me.SeitlichL25.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichL25.TabIndex = 25
        Me.SeitlichL25.TabStop = False
        Me.SeitlichL25.Visible = False
        '
        'SeitlichL26
        '
        Me.SeitlichL26.BackgroundImage = CType(resources.GetObject("SeitlichL26.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichL26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichL26.Location = New System.Drawing.Point(1038, 317)
        Me.SeitlichL26.Name = "SeitlichL26"
        Me.SeitlichL26.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichL26.TabIndex = 26
        Me.SeitlichL26.TabStop = False
        Me.SeitlichL26.Visible = False
        '
        'SeitlichL27
        '
        Me.SeitlichL27.BackgroundImage = CType(resources.GetObject("SeitlichL27.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichL27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichL27.Location = New System.Drawing.Point(1097, 317)
        Me.SeitlichL27.Name = "SeitlichL27"
        Me.SeitlichL27.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichL27.TabIndex = 27
        Me.SeitlichL27.TabStop = False
        Me.SeitlichL27.Visible = False
        '
        'SeitlichL28
        '
        Me.SeitlichL28.BackgroundImage = CType(resources.GetObject("SeitlichL28.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichL28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichL28.Location = New System.Drawing.Point(1156, 317)
        Me.SeitlichL28.Name = "SeitlichL28"
        Me.SeitlichL28.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichL28.TabIndex = 28
        Me.SeitlichL28.TabStop = False
        Me.SeitlichL28.Visible = False
        '
        'SeitlichL29
        '
        Me.SeitlichL29.BackgroundImage = CType(resources.GetObject("SeitlichL29.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichL29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichL29.Location = New System.Drawing.Point(1215, 317)
        Me.SeitlichL29.Name = "SeitlichL29"
        Me.SeitlichL29.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichL29.TabIndex = 29
        Me.SeitlichL29.TabStop = False
        Me.SeitlichL29.Visible = False
        '
        'SeitlichL30
        '
        Me.SeitlichL30.BackgroundImage = CType(resources.GetObject("SeitlichL30.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichL30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichL30.Location = New System.Drawing.Point(1274, 317)
        Me.SeitlichL30.Name = "SeitlichL30"
        Me.SeitlichL30.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichL30.TabIndex = 30
        Me.SeitlichL30.TabStop = False
        Me.SeitlichL30.Visible = False
        '
        'SeitlichR30
        '
        Me.SeitlichR30.BackgroundImage = CType(resources.GetObject("SeitlichR30.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichR30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichR30.Location = New System.Drawing.Point(1274, 133)
        Me.SeitlichR30.Name = "SeitlichR30"
        Me.SeitlichR30.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichR30.TabIndex = 61
        Me.SeitlichR30.TabStop = False
        Me.SeitlichR30.Visible = False
        '
        'SeitlichR29
        '
        Me.SeitlichR29.BackgroundImage = CType(resources.GetObject("SeitlichR29.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichR29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichR29.Location = New System.Drawing.Point(1215, 133)
        Me.SeitlichR29.Name = "SeitlichR29"
        Me.SeitlichR29.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichR29.TabIndex = 60
        Me.SeitlichR29.TabStop = False
        Me.SeitlichR29.Visible = False
        '
        'SeitlichR28
        '
        Me.SeitlichR28.BackgroundImage = CType(resources.GetObject("SeitlichR28.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichR28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichR28.Location = New System.Drawing.Point(1156, 133)
        Me.SeitlichR28.Name = "SeitlichR28"
        Me.SeitlichR28.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichR28.TabIndex = 59
        Me.SeitlichR28.TabStop = False
        Me.SeitlichR28.Visible = False
        '
        'SeitlichR27
        '
        Me.SeitlichR27.BackgroundImage = CType(resources.GetObject("SeitlichR27.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichR27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichR27.Location = New System.Drawing.Point(1097, 133)
        Me.SeitlichR27.Name = "SeitlichR27"
        Me.SeitlichR27.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichR27.TabIndex = 58
        Me.SeitlichR27.TabStop = False
        Me.SeitlichR27.Visible = False
        '
        'SeitlichR26
        '
        Me.SeitlichR26.BackgroundImage = CType(resources.GetObject("SeitlichR26.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichR26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichR26.Location = New System.Drawing.Point(1038, 133)
        Me.SeitlichR26.Name = "SeitlichR26"
        Me.SeitlichR26.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichR26.TabIndex = 57
        Me.SeitlichR26.TabStop = False
        Me.SeitlichR26.Visible = False
        '
        'SeitlichR25
        '
        Me.SeitlichR25.BackgroundImage = CType(resources.GetObject("SeitlichR25.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichR25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichR25.Location = New System.Drawing.Point(979, 133)
        Me.SeitlichR25.Name = "SeitlichR25"
        Me.SeitlichR25.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichR25.TabIndex = 56
        Me.SeitlichR25.TabStop = False
        Me.SeitlichR25.Visible = False
        '
        'SeitlichR24
        '
        Me.SeitlichR24.BackgroundImage = CType(resources.GetObject("SeitlichR24.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichR24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichR24.Location = New System.Drawing.Point(920, 133)
        Me.SeitlichR24.Name = "SeitlichR24"
        Me.SeitlichR24.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichR24.TabIndex = 55
        Me.SeitlichR24.TabStop = False
        Me.SeitlichR24.Visible = False
        '
        'SeitlichR23
        '
        Me.SeitlichR23.BackgroundImage = CType(resources.GetObject("SeitlichR23.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichR23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichR23.Location = New System.Drawing.Point(861, 133)
        Me.SeitlichR23.Name = "SeitlichR23"
        Me.SeitlichR23.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichR23.TabIndex = 54
        Me.SeitlichR23.TabStop = False
        Me.SeitlichR23.Visible = False
        '
        'SeitlichR22
        '
        Me.SeitlichR22.BackgroundImage = CType(resources.GetObject("SeitlichR22.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichR22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichR22.Location = New System.Drawing.Point(802, 133)
        Me.SeitlichR22.Name = "SeitlichR22"
        Me.SeitlichR22.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichR22.TabIndex = 53
        Me.SeitlichR22.TabStop = False
        Me.SeitlichR22.Visible = False
        '
        'SeitlichR21
        '
        Me.SeitlichR21.BackgroundImage = CType(resources.GetObject("SeitlichR21.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichR21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichR21.Location = New System.Drawing.Point(743, 133)
        Me.SeitlichR21.Name = "SeitlichR21"
        Me.SeitlichR21.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichR21.TabIndex = 52
        Me.SeitlichR21.TabStop = False
        Me.SeitlichR21.Visible = False
        '
        'SeitlichR20
        '
        Me.SeitlichR20.BackgroundImage = CType(resources.GetObject("SeitlichR20.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichR20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichR20.Location = New System.Drawing.Point(684, 133)
        Me.SeitlichR20.Name = "SeitlichR20"
        Me.SeitlichR20.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichR20.TabIndex = 51
        Me.SeitlichR20.TabStop = False
        Me.SeitlichR20.Visible = False
        '
        'SeitlichR19
        '
        Me.SeitlichR19.BackgroundImage = CType(resources.GetObject("SeitlichR19.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichR19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichR19.Location = New System.Drawing.Point(1215, 79)
        Me.SeitlichR19.Name = "SeitlichR19"
        Me.SeitlichR19.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichR19.TabIndex = 50
        Me.SeitlichR19.TabStop = False
        Me.SeitlichR19.Visible = False
        '
        'SeitlichR18
        '
        Me.SeitlichR18.BackgroundImage = CType(resources.GetObject("SeitlichR18.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichR18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichR18.Location = New System.Drawing.Point(1156, 79)
        Me.SeitlichR18.Name = "SeitlichR18"
        Me.SeitlichR18.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichR18.TabIndex = 49
        Me.SeitlichR18.TabStop = False
        Me.SeitlichR18.Visible = False
        '
        'SeitlichR17
        '
        Me.SeitlichR17.BackgroundImage = CType(resources.GetObject("SeitlichR17.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichR17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichR17.Location = New System.Drawing.Point(1097, 79)
        Me.SeitlichR17.Name = "SeitlichR17"
        Me.SeitlichR17.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichR17.TabIndex = 48
        Me.SeitlichR17.TabStop = False
        Me.SeitlichR17.Visible = False
        '
        'SeitlichR16
        '
        Me.SeitlichR16.BackgroundImage = CType(resources.GetObject("SeitlichR16.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichR16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichR16.Location = New System.Drawing.Point(1038, 79)
        Me.SeitlichR16.Name = "SeitlichR16"
        Me.SeitlichR16.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichR16.TabIndex = 47
        Me.SeitlichR16.TabStop = False
        Me.SeitlichR16.Visible = False
        '
        'SeitlichR15
        '
        Me.SeitlichR15.BackgroundImage = CType(resources.GetObject("SeitlichR15.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichR15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichR15.Location = New System.Drawing.Point(979, 79)
        Me.SeitlichR15.Name = "SeitlichR15"
        Me.SeitlichR15.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichR15.TabIndex = 46
        Me.SeitlichR15.TabStop = False
        Me.SeitlichR15.Visible = False
        '
        'SeitlichR14
        '
        Me.SeitlichR14.BackgroundImage = CType(resources.GetObject("SeitlichR14.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichR14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichR14.Location = New System.Drawing.Point(920, 79)
        Me.SeitlichR14.Name = "SeitlichR14"
        Me.SeitlichR14.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichR14.TabIndex = 45
        Me.SeitlichR14.TabStop = False
        Me.SeitlichR14.Visible = False
        '
        'SeitlichR13
        '
        Me.SeitlichR13.BackgroundImage = CType(resources.GetObject("SeitlichR13.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichR13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichR13.Location = New System.Drawing.Point(861, 79)
        Me.SeitlichR13.Name = "SeitlichR13"
        Me.SeitlichR13.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichR13.TabIndex = 44
        Me.SeitlichR13.TabStop = False
        Me.SeitlichR13.Visible = False
        '
        'SeitlichR12
        '
        Me.SeitlichR12.BackgroundImage = CType(resources.GetObject("SeitlichR12.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichR12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichR12.Location = New System.Drawing.Point(802, 79)
        Me.SeitlichR12.Name = "SeitlichR12"
        Me.SeitlichR12.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichR12.TabIndex = 43
        Me.SeitlichR12.TabStop = False
        Me.SeitlichR12.Visible = False
        '
        'SeitlichR11
        '
        Me.SeitlichR11.BackgroundImage = CType(resources.GetObject("SeitlichR11.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichR11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichR11.Location = New System.Drawing.Point(743, 79)
        Me.SeitlichR11.Name = "SeitlichR11"
        Me.SeitlichR11.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichR11.TabIndex = 42
        Me.SeitlichR11.TabStop = False
        Me.SeitlichR11.Visible = False
        '
        'SeitlichR10
        '
        Me.SeitlichR10.BackgroundImage = CType(resources.GetObject("SeitlichR10.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichR10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichR10.Location = New System.Drawing.Point(684, 79)
        Me.SeitlichR10.Name = "SeitlichR10"
        Me.SeitlichR10.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichR10.TabIndex = 41
        Me.SeitlichR10.TabStop = False
        Me.SeitlichR10.Visible = False
        '
        'SeitlichR9
        '
        Me.SeitlichR9.BackgroundImage = CType(resources.GetObject("SeitlichR9.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichR9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichR9.Location = New System.Drawing.Point(1215, 25)
        Me.SeitlichR9.Name = "SeitlichR9"
        Me.SeitlichR9.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichR9.TabIndex = 40
        Me.SeitlichR9.TabStop = False
        Me.SeitlichR9.Visible = False
        '
        'SeitlichR8
        '
        Me.SeitlichR8.BackgroundImage = CType(resources.GetObject("SeitlichR8.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichR8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichR8.Location = New System.Drawing.Point(1156, 25)
        Me.SeitlichR8.Name = "SeitlichR8"
        Me.SeitlichR8.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichR8.TabIndex = 39
        Me.SeitlichR8.TabStop = False
        Me.SeitlichR8.Visible = False
        '
        'SeitlichR7
        '
        Me.SeitlichR7.BackgroundImage = CType(resources.GetObject("SeitlichR7.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichR7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichR7.Location = New System.Drawing.Point(1097, 25)
        Me.SeitlichR7.Name = "SeitlichR7"
        Me.SeitlichR7.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichR7.TabIndex = 38
        Me.SeitlichR7.TabStop = False
        Me.SeitlichR7.Visible = False
        '
        'SeitlichR6
        '
        Me.SeitlichR6.BackgroundImage = CType(resources.GetObject("SeitlichR6.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichR6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichR6.Location = New System.Drawing.Point(1038, 25)
        Me.SeitlichR6.Name = "SeitlichR6"
        Me.SeitlichR6.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichR6.TabIndex = 37
        Me.SeitlichR6.TabStop = False
        Me.SeitlichR6.Visible = False
        '
        'SeitlichR5
        '
        Me.SeitlichR5.BackgroundImage = CType(resources.GetObject("SeitlichR5.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichR5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichR5.Location = New System.Drawing.Point(979, 25)
        Me.SeitlichR5.Name = "SeitlichR5"
        Me.SeitlichR5.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichR5.TabIndex = 36
        Me.SeitlichR5.TabStop = False
        Me.SeitlichR5.Visible = False
        '
        'SeitlichR4
        '
        Me.SeitlichR4.BackgroundImage = CType(resources.GetObject("SeitlichR4.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichR4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichR4.Location = New System.Drawing.Point(920, 25)
        Me.SeitlichR4.Name = "SeitlichR4"
        Me.SeitlichR4.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichR4.TabIndex = 35
        Me.SeitlichR4.TabStop = False
        Me.SeitlichR4.Visible = False
        '
        'SeitlichR3
        '
        Me.SeitlichR3.BackgroundImage = CType(resources.GetObject("SeitlichR3.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichR3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichR3.Location = New System.Drawing.Point(861, 25)
        Me.SeitlichR3.Name = "SeitlichR3"
        Me.SeitlichR3.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichR3.TabIndex = 34
        Me.SeitlichR3.TabStop = False
        Me.SeitlichR3.Visible = False
        '
        'SeitlichR2
        '
        Me.SeitlichR2.BackgroundImage = CType(resources.GetObject("SeitlichR2.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichR2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichR2.Location = New System.Drawing.Point(802, 25)
        Me.SeitlichR2.Name = "SeitlichR2"
        Me.SeitlichR2.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichR2.TabIndex = 33
        Me.SeitlichR2.TabStop = False
        Me.SeitlichR2.Visible = False
        '
        'SeitlichR1
        '
        Me.SeitlichR1.BackgroundImage = CType(resources.GetObject("SeitlichR1.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichR1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichR1.Location = New System.Drawing.Point(743, 25)
        Me.SeitlichR1.Name = "SeitlichR1"
        Me.SeitlichR1.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichR1.TabIndex = 32
        Me.SeitlichR1.TabStop = False
        Me.SeitlichR1.Visible = False
        '
        'SeitlichR0
        '
        Me.SeitlichR0.BackgroundImage = CType(resources.GetObject("SeitlichR0.BackgroundImage"), System.Drawing.Image)
        Me.SeitlichR0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SeitlichR0.Location = New System.Drawing.Point(684, 25)
        Me.SeitlichR0.Name = "SeitlichR0"
        Me.SeitlichR0.Size = New System.Drawing.Size(56, 50)
        Me.SeitlichR0.TabIndex = 31
        Me.SeitlichR0.TabStop = False
        Me.SeitlichR0.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(682, 193)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(146, 13)
        Me.Label1.TabIndex = 62
        Me.Label1.Text = "Seitlich links 0-30 1er Schritte"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(684, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(154, 13)
        Me.Label2.TabIndex = 63
        Me.Label2.Text = "Seitlich rechts 0-30 1er Schritte"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(14, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(130, 13)
        Me.Label3.TabIndex = 95
        Me.Label3.Text = "Vor 0-30 Grad 1er Schritte"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(14, 194)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(146, 13)
        Me.Label4.TabIndex = 96
        Me.Label4.Text = "Rueck 0-30 Grad 1er Schritte"
        '
        'vor0
        '
        Me.vor0.BackgroundImage = CType(resources.GetObject("vor0.BackgroundImage"), System.Drawing.Image)
        Me.vor0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.vor0.Location = New System.Drawing.Point(17, 25)
        Me.vor0.Name = "vor0"
        Me.vor0.Size = New System.Drawing.Size(56, 50)
        Me.vor0.TabIndex = 176
        Me.vor0.TabStop = False
        '
        'vor1
        '
        Me.vor1.BackgroundImage = CType(resources.GetObject("vor1.BackgroundImage"), System.Drawing.Image)
        Me.vor1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.vor1.Location = New System.Drawing.Point(75, 25)
        Me.vor1.Name = "vor1"
        Me.vor1.Size = New System.Drawing.Size(56, 50)
        Me.vor1.TabIndex = 177
        Me.vor1.TabStop = False
        '
        'vor2
        '
        Me.vor2.BackgroundImage = CType(resources.GetObject("vor2.BackgroundImage"), System.Drawing.Image)
        Me.vor2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.vor2.Location = New System.Drawing.Point(133, 25)
        Me.vor2.Name = "vor2"
        Me.vor2.Size = New System.Drawing.Size(56, 50)
        Me.vor2.TabIndex = 178
        Me.vor2.TabStop = False
        '
        'vor3
        '
        Me.vor3.BackgroundImage = CType(resources.GetObject("vor3.BackgroundImage"), System.Drawing.Image)
        Me.vor3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.vor3.Location = New System.Drawing.Point(191, 25)
        Me.vor3.Name = "vor3"
        Me.vor3.Size = New System.Drawing.Size(56, 50)
        Me.vor3.TabIndex = 179
        Me.vor3.TabStop = False
        '
        'vor4
        '
        Me.vor4.BackgroundImage = CType(resources.GetObject("vor4.BackgroundImage"), System.Drawing.Image)
        Me.vor4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.vor4.Location = New System.Drawing.Point(249, 25)
        Me.vor4.Name = "vor4"
        Me.vor4.Size = New System.Drawing.Size(56, 50)
        Me.vor4.TabIndex = 180
        Me.vor4.TabStop = False
        '
        'vor5
        '
        Me.vor5.BackgroundImage = CType(resources.GetObject("vor5.BackgroundImage"), System.Drawing.Image)
        Me.vor5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.vor5.Location = New System.Drawing.Point(307, 25)
        Me.vor5.Name = "vor5"
        Me.vor5.Size = New System.Drawing.Size(56, 50)
        Me.vor5.TabIndex = 181
        Me.vor5.TabStop = False
        '
        'vor6
        '
        Me.vor6.BackgroundImage = CType(resources.GetObject("vor6.BackgroundImage"), System.Drawing.Image)
        Me.vor6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.vor6.Location = New System.Drawing.Point(365, 25)
        Me.vor6.Name = "vor6"
        Me.vor6.Size = New System.Drawing.Size(56, 50)
        Me.vor6.TabIndex = 182
        Me.vor6.TabStop = False
        '
        'vor7
        '
        Me.vor7.BackgroundImage = CType(resources.GetObject("vor7.BackgroundImage"), System.Drawing.Image)
        Me.vor7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.vor7.Location = New System.Drawing.Point(423, 25)
        Me.vor7.Name = "vor7"
        Me.vor7.Size = New System.Drawing.Size(56, 50)
        Me.vor7.TabIndex = 183
        Me.vor7.TabStop = False
        '
        'vor8
        '
        Me.vor8.BackgroundImage = CType(resources.GetObject("vor8.BackgroundImage"), System.Drawing.Image)
        Me.vor8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.vor8.Location = New System.Drawing.Point(481, 25)
        Me.vor8.Name = "vor8"
        Me.vor8.Size = New System.Drawing.Size(56, 50)
        Me.vor8.TabIndex = 184
        Me.vor8.TabStop = False
        '
        'vor9
        '
        Me.vor9.BackgroundImage = CType(resources.GetObject("vor9.BackgroundImage"), System.Drawing.Image)
        Me.vor9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.vor9.Location = New System.Drawing.Point(539, 25)
        Me.vor9.Name = "vor9"
        Me.vor9.Size = New System.Drawing.Size(56, 50)
        Me.vor9.TabIndex = 185
        Me.vor9.TabStop = False
        '
        'vor19
        '
        Me.vor19.BackgroundImage = CType(resources.GetObject("vor19.BackgroundImage"), System.Drawing.Image)
        Me.vor19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.vor19.Location = New System.Drawing.Point(539, 79)
        Me.vor19.Name = "vor19"
        Me.vor19.Size = New System.Drawing.Size(56, 50)
        Me.vor19.TabIndex = 195
        Me.vor19.TabStop = False
        '
        'vor18
        '
        Me.vor18.BackgroundImage = CType(resources.GetObject("vor18.BackgroundImage"), System.Drawing.Image)
        Me.vor18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.vor18.Location = New System.Drawing.Point(481, 79)
        Me.vor18.Name = "vor18"
        Me.vor18.Size = New System.Drawing.Size(56, 50)
        Me.vor18.TabIndex = 194
        Me.vor18.TabStop = False
        '
        'vor17
        '
        Me.vor17.BackgroundImage = CType(resources.GetObject("vor17.BackgroundImage"), System.Drawing.Image)
        Me.vor17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.vor17.Location = New System.Drawing.Point(423, 79)
        Me.vor17.Name = "vor17"
        Me.vor17.Size = New System.Drawing.Size(56, 50)
        Me.vor17.TabIndex = 193
        Me.vor17.TabStop = False
        '
        'vor16
        '
        Me.vor16.BackgroundImage = CType(resources.GetObject("vor16.BackgroundImage"), System.Drawing.Image)
        Me.vor16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.vor16.Location = New System.Drawing.Point(365, 79)
        Me.vor16.Name = "vor16"
        Me.vor16.Size = New System.Drawing.Size(56, 50)
        Me.vor16.TabIndex = 192
        Me.vor16.TabStop = False
        '
        'vor15
        '
        Me.vor15.BackgroundImage = CType(resources.GetObject("vor15.BackgroundImage"), System.Drawing.Image)
        Me.vor15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.vor15.Location = New System.Drawing.Point(307, 79)
        Me.vor15.Name = "vor15"
        Me.vor15.Size = New System.Drawing.Size(56, 50)
        Me.vor15.TabIndex = 191
        Me.vor15.TabStop = False
        '
        'vor14
        '
        Me.vor14.BackgroundImage = CType(resources.GetObject("vor14.BackgroundImage"), System.Drawing.Image)
        Me.vor14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.vor14.Location = New System.Drawing.Point(249, 79)
        Me.vor14.Name = "vor14"
        Me.vor14.Size = New System.Drawing.Size(56, 50)
        Me.vor14.TabIndex = 190
        Me.vor14.TabStop = False
        '
        'vor13
        '
        Me.vor13.BackgroundImage = CType(resources.GetObject("vor13.BackgroundImage"), System.Drawing.Image)
        Me.vor13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.vor13.Location = New System.Drawing.Point(191, 79)
        Me.vor13.Name = "vor13"
        Me.vor13.Size = New System.Drawing.Size(56, 50)
        Me.vor13.TabIndex = 189
        Me.vor13.TabStop = False
        '
        'vor12
        '
        Me.vor12.BackgroundImage = CType(resources.GetObject("vor12.BackgroundImage"), System.Drawing.Image)
        Me.vor12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.vor12.Location = New System.Drawing.Point(133, 79)
        Me.vor12.Name = "vor12"
        Me.vor12.Size = New System.Drawing.Size(56, 50)
        Me.vor12.TabIndex = 188
        Me.vor12.TabStop = False
        '
        'vor11
        '
        Me.vor11.BackgroundImage = CType(resources.GetObject("vor11.BackgroundImage"), System.Drawing.Image)
        Me.vor11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.vor11.Location = New System.Drawing.Point(75, 79)
        Me.vor11.Name = "vor11"
        Me.vor11.Size = New System.Drawing.Size(56, 50)
        Me.vor11.TabIndex = 187
        Me.vor11.TabStop = False
        '
        'vor10
        '
        Me.vor10.BackgroundImage = CType(resources.GetObject("vor10.BackgroundImage"), System.Drawing.Image)
        Me.vor10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.vor10.Location = New System.Drawing.Point(17, 79)
        Me.vor10.Name = "vor10"
        Me.vor10.Size = New System.Drawing.Size(56, 50)
        Me.vor10.TabIndex = 186
        Me.vor10.TabStop = False
        '
        'vor29
        '
        Me.vor29.BackgroundImage = CType(resources.GetObject("vor29.BackgroundImage"), System.Drawing.Image)
        Me.vor29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.vor29.Location = New System.Drawing.Point(539, 133)
        Me.vor29.Name = "vor29"
        Me.vor29.Size = New System.Drawing.Size(56, 50)
        Me.vor29.TabIndex = 205
        Me.vor29.TabStop = False
        '
        'vor28
        '
        Me.vor28.BackgroundImage = CType(resources.GetObject("vor28.BackgroundImage"), System.Drawing.Image)
        Me.vor28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.vor28.Location = New System.Drawing.Point(481, 133)
        Me.vor28.Name = "vor28"
        Me.vor28.Size = New System.Drawing.Size(56, 50)
        Me.vor28.TabIndex = 204
        Me.vor28.TabStop = False
        '
        'vor27
        '
        Me.vor27.BackgroundImage = CType(resources.GetObject("vor27.BackgroundImage"), System.Drawing.Image)
        Me.vor27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.vor27.Location = New System.Drawing.Point(423, 133)
        Me.vor27.Name = "vor27"
        Me.vor27.Size = New System.Drawing.Size(56, 50)
        Me.vor27.TabIndex = 203
        Me.vor27.TabStop = False
        '
        'vor26
        '
        Me.vor26.BackgroundImage = CType(resources.GetObject("vor26.BackgroundImage"), System.Drawing.Image)
        Me.vor26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.vor26.Location = New System.Drawing.Point(365, 133)
        Me.vor26.Name = "vor26"
        Me.vor26.Size = New System.Drawing.Size(56, 50)
        Me.vor26.TabIndex = 202
        Me.vor26.TabStop = False
        '
        'vor25
        '
        Me.vor25.BackgroundImage = CType(resources.GetObject("vor25.BackgroundImage"), System.Drawing.Image)
        Me.vor25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.vor25.Location = New System.Drawing.Point(307, 133)
        Me.vor25.Name = "vor25"
        Me.vor25.Size = New System.Drawing.Size(56, 50)
        Me.vor25.TabIndex = 201
        Me.vor25.TabStop = False
        '
        'vor24
        '
        Me.vor24.BackgroundImage = CType(resources.GetObject("vor24.BackgroundImage"), System.Drawing.Image)
        Me.vor24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.vor24.Location = New System.Drawing.Point(249, 133)
        Me.vor24.Name = "vor24"
        Me.vor24.Size = New System.Drawing.Size(56, 50)
        Me.vor24.TabIndex = 200
        Me.vor24.TabStop = False
        '
        'vor23
        '
        Me.vor23.BackgroundImage = CType(resources.GetObject("vor23.BackgroundImage"), System.Drawing.Image)
        Me.vor23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.vor23.Location = New System.Drawing.Point(191, 133)
        Me.vor23.Name = "vor23"
        Me.vor23.Size = New System.Drawing.Size(56, 50)
        Me.vor23.TabIndex = 199
        Me.vor23.TabStop = False
        '
        'vor22
        '
        Me.vor22.BackgroundImage = CType(resources.GetObject("vor22.BackgroundImage"), System.Drawing.Image)
        Me.vor22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.vor22.Location = New System.Drawing.Point(133, 133)
        Me.vor22.Name = "vor22"
        Me.vor22.Size = New System.Drawing.Size(56, 50)
        Me.vor22.TabIndex = 198
        Me.vor22.TabStop = False
        '
        'vor21
        '
        Me.vor21.BackgroundImage = CType(resources.GetObject("vor21.BackgroundImage"), System.Drawing.Image)
        Me.vor21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.vor21.Location = New System.Drawing.Point(75, 133)
        Me.vor21.Name = "vor21"
        Me.vor21.Size = New System.Drawing.Size(56, 50)
        Me.vor21.TabIndex = 197
        Me.vor21.TabStop = False
        '
        'vor20
        '
        Me.vor20.BackgroundImage = CType(resources.GetObject("vor20.BackgroundImage"), System.Drawing.Image)
        Me.vor20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.vor20.Location = New System.Drawing.Point(17, 133)
        Me.vor20.Name = "vor20"
        Me.vor20.Size = New System.Drawing.Size(56, 50)
        Me.vor20.TabIndex = 196
        Me.vor20.TabStop = False
        '
        'vor30
        '
        Me.vor30.BackgroundImage = CType(resources.GetObject("vor30.BackgroundImage"), System.Drawing.Image)
        Me.vor30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.vor30.Location = New System.Drawing.Point(597, 133)
        Me.vor30.Name = "vor30"
        Me.vor30.Size = New System.Drawing.Size(56, 50)
        Me.vor30.TabIndex = 206
        Me.vor30.TabStop = False
        '
        'rueck30
        '
        Me.rueck30.BackgroundImage = CType(resources.GetObject("rueck30.BackgroundImage"), System.Drawing.Image)
        Me.rueck30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rueck30.Location = New System.Drawing.Point(597, 317)
        Me.rueck30.Name = "rueck30"
        Me.rueck30.Size = New System.Drawing.Size(56, 50)
        Me.rueck30.TabIndex = 237
        Me.rueck30.TabStop = False
        '
        'rueck29
        '
        Me.rueck29.BackgroundImage = CType(resources.GetObject("rueck29.BackgroundImage"), System.Drawing.Image)
        Me.rueck29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rueck29.Location = New System.Drawing.Point(539, 317)
        Me.rueck29.Name = "rueck29"
        Me.rueck29.Size = New System.Drawing.Size(56, 50)
        Me.rueck29.TabIndex = 236
        Me.rueck29.TabStop = False
        '
        'rueck28
        '
        Me.rueck28.BackgroundImage = CType(resources.GetObject("rueck28.BackgroundImage"), System.Drawing.Image)
        Me.rueck28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rueck28.Location = New System.Drawing.Point(481, 317)
        Me.rueck28.Name = "rueck28"
        Me.rueck28.Size = New System.Drawing.Size(56, 50)
        Me.rueck28.TabIndex = 235
        Me.rueck28.TabStop = False
        '
        'rueck27
        '
        Me.rueck27.BackgroundImage = CType(resources.GetObject("rueck27.BackgroundImage"), System.Drawing.Image)
        Me.rueck27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rueck27.Location = New System.Drawing.Point(423, 317)
        Me.rueck27.Name = "rueck27"
        Me.rueck27.Size = New System.Drawing.Size(56, 50)
        Me.rueck27.TabIndex = 234
        Me.rueck27.TabStop = False
        '
        'rueck26
        '
        Me.rueck26.BackgroundImage = CType(resources.GetObject("rueck26.BackgroundImage"), System.Drawing.Image)
        Me.rueck26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rueck26.ErrorImage = CType(resources.GetObject("rueck26.ErrorImage"), System.Drawing.Image)
        Me.rueck26.Location = New System.Drawing.Point(365, 317)
        Me.rueck26.Name = "rueck26"
        Me.rueck26.Size = New System.Drawing.Size(56, 50)
        Me.rueck26.TabIndex = 233
        Me.rueck26.TabStop = False
        '
        'rueck25
        '
        Me.rueck25.BackgroundImage = CType(resources.GetObject("rueck25.BackgroundImage"), System.Drawing.Image)
        Me.rueck25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rueck25.Location = New System.Drawing.Point(307, 317)
        Me.rueck25.Name = "rueck25"
        Me.rueck25.Size = New System.Drawing.Size(56, 50)
        Me.rueck25.TabIndex = 232
        Me.rueck25.TabStop = False
        '
        'rueck24
        '
        Me.rueck24.BackgroundImage = CType(resources.GetObject("rueck24.BackgroundImage"), System.Drawing.Image)
        Me.rueck24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rueck24.Location = New System.Drawing.Point(249, 317)
        Me.rueck24.Name = "rueck24"
        Me.rueck24.Size = New System.Drawing.Size(56, 50)
        Me.rueck24.TabIndex = 231
        Me.rueck24.TabStop = False
        '
        'rueck23
        '
        Me.rueck23.BackgroundImage = CType(resources.GetObject("rueck23.BackgroundImage"), System.Drawing.Image)
        Me.rueck23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rueck23.Location = New System.Drawing.Point(191, 317)
        Me.rueck23.Name = "rueck23"
        Me.rueck23.Size = New System.Drawing.Size(56, 50)
        Me.rueck23.TabIndex = 230
        Me.rueck23.TabStop = False
        '
        'rueck22
        '
        Me.rueck22.BackgroundImage = CType(resources.GetObject("rueck22.BackgroundImage"), System.Drawing.Image)
        Me.rueck22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rueck22.Location = New System.Drawing.Point(133, 317)
        Me.rueck22.Name = "rueck22"
        Me.rueck22.Size = New System.Drawing.Size(56, 50)
        Me.rueck22.TabIndex = 229
        Me.rueck22.TabStop = False
        '
        'rueck21
        '
        Me.rueck21.BackgroundImage = CType(resources.GetObject("rueck21.BackgroundImage"), System.Drawing.Image)
        Me.rueck21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rueck21.Location = New System.Drawing.Point(75, 317)
        Me.rueck21.Name = "rueck21"
        Me.rueck21.Size = New System.Drawing.Size(56, 50)
        Me.rueck21.TabIndex = 228
        Me.rueck21.TabStop = False
        '
        'rueck20
        '
        Me.rueck20.BackgroundImage = CType(resources.GetObject("rueck20.BackgroundImage"), System.Drawing.Image)
        Me.rueck20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rueck20.Location = New System.Drawing.Point(17, 317)
        Me.rueck20.Name = "rueck20"
        Me.rueck20.Size = New System.Drawing.Size(56, 50)
        Me.rueck20.TabIndex = 227
        Me.rueck20.TabStop = False
        '
        'rueck19
        '
        Me.rueck19.BackgroundImage = CType(resources.GetObject("rueck19.BackgroundImage"), System.Drawing.Image)
        Me.rueck19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rueck19.Location = New System.Drawing.Point(539, 263)
        Me.rueck19.Name = "rueck19"
        Me.rueck19.Size = New System.Drawing.Size(56, 50)
        Me.rueck19.TabIndex = 226
        Me.rueck19.TabStop = False
        '
        'rueck18
        '
        Me.rueck18.BackgroundImage = CType(resources.GetObject("rueck18.BackgroundImage"), System.Drawing.Image)
        Me.rueck18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rueck18.Location = New System.Drawing.Point(481, 263)
        Me.rueck18.Name = "rueck18"
        Me.rueck18.Size = New System.Drawing.Size(56, 50)
        Me.rueck18.TabIndex = 225
        Me.rueck18.TabStop = False
        '
        'rueck17
        '
        Me.rueck17.BackgroundImage = CType(resources.GetObject("rueck17.BackgroundImage"), System.Drawing.Image)
        Me.rueck17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rueck17.Location = New System.Drawing.Point(423, 263)
        Me.rueck17.Name = "rueck17"
        Me.rueck17.Size = New System.Drawing.Size(56, 50)
        Me.rueck17.TabIndex = 224
        Me.rueck17.TabStop = False
        '
        'rueck16
        '
        Me.rueck16.BackgroundImage = CType(resources.GetObject("rueck16.BackgroundImage"), System.Drawing.Image)
        Me.rueck16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rueck16.Location = New System.Drawing.Point(365, 263)
        Me.rueck16.Name = "rueck16"
        Me.rueck16.Size = New System.Drawing.Size(56, 50)
        Me.rueck16.TabIndex = 223
        Me.rueck16.TabStop = False
        '
        'rueck15
        '
        Me.rueck15.BackgroundImage = CType(resources.GetObject("rueck15.BackgroundImage"), System.Drawing.Image)
        Me.rueck15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rueck15.Location = New System.Drawing.Point(307, 263)
        Me.rueck15.Name = "rueck15"
        Me.rueck15.Size = New System.Drawing.Size(56, 50)
        Me.rueck15.TabIndex = 222
        Me.rueck15.TabStop = False
        '
        'rueck14
        '
        Me.rueck14.BackgroundImage = CType(resources.GetObject("rueck14.BackgroundImage"), System.Drawing.Image)
        Me.rueck14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rueck14.Location = New System.Drawing.Point(249, 263)
        Me.rueck14.Name = "rueck14"
        Me.rueck14.Size = New System.Drawing.Size(56, 50)
        Me.rueck14.TabIndex = 221
        Me.rueck14.TabStop = False
        '
        'rueck13
        '
        Me.rueck13.BackgroundImage = CType(resources.GetObject("rueck13.BackgroundImage"), System.Drawing.Image)
        Me.rueck13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rueck13.Location = New System.Drawing.Point(191, 263)
        Me.rueck13.Name = "rueck13"
        Me.rueck13.Size = New System.Drawing.Size(56, 50)
        Me.rueck13.TabIndex = 220
        Me.rueck13.TabStop = False
        '
        'rueck12
        '
        Me.rueck12.BackgroundImage = CType(resources.GetObject("rueck12.BackgroundImage"), System.Drawing.Image)
        Me.rueck12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rueck12.Location = New System.Drawing.Point(133, 263)
        Me.rueck12.Name = "rueck12"
        Me.rueck12.Size = New System.Drawing.Size(56, 50)
        Me.rueck12.TabIndex = 219
        Me.rueck12.TabStop = False
        '
        'rueck11
        '
        Me.rueck11.BackgroundImage = CType(resources.GetObject("rueck11.BackgroundImage"), System.Drawing.Image)
        Me.rueck11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rueck11.Location = New System.Drawing.Point(75, 263)
        Me.rueck11.Name = "rueck11"
        Me.rueck11.Size = New System.Drawing.Size(56, 50)
        Me.rueck11.TabIndex = 218
        Me.rueck11.TabStop = False
        '
        'rueck10
        '
        Me.rueck10.BackgroundImage = CType(resources.GetObject("rueck10.BackgroundImage"), System.Drawing.Image)
        Me.rueck10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rueck10.Location = New System.Drawing.Point(17, 263)
        Me.rueck10.Name = "rueck10"
        Me.rueck10.Size = New System.Drawing.Size(56, 50)
        Me.rueck10.TabIndex = 217
        Me.rueck10.TabStop = False
        '
        'rueck9
        '
        Me.rueck9.BackgroundImage = CType(resources.GetObject("rueck9.BackgroundImage"), System.Drawing.Image)
        Me.rueck9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rueck9.Location = New System.Drawing.Point(539, 209)
        Me.rueck9.Name = "rueck9"
        Me.rueck9.Size = New System.Drawing.Size(56, 50)
        Me.rueck9.TabIndex = 216
        Me.rueck9.TabStop = False
        '
        'rueck8
        '
        Me.rueck8.BackgroundImage = CType(resources.GetObject("rueck8.BackgroundImage"), System.Drawing.Image)
        Me.rueck8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rueck8.Location = New System.Drawing.Point(481, 209)
        Me.rueck8.Name = "rueck8"
        Me.rueck8.Size = New System.Drawing.Size(56, 50)
        Me.rueck8.TabIndex = 215
        Me.rueck8.TabStop = False
        '
        'rueck7
        '
        Me.rueck7.BackgroundImage = CType(resources.GetObject("rueck7.BackgroundImage"), System.Drawing.Image)
        Me.rueck7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rueck7.Location = New System.Drawing.Point(423, 209)
        Me.rueck7.Name = "rueck7"
        Me.rueck7.Size = New System.Drawing.Size(56, 50)
        Me.rueck7.TabIndex = 214
        Me.rueck7.TabStop = False
        '
        'rueck6
        '
        Me.rueck6.BackgroundImage = CType(resources.GetObject("rueck6.BackgroundImage"), System.Drawing.Image)
        Me.rueck6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rueck6.Location = New System.Drawing.Point(365, 209)
        Me.rueck6.Name = "rueck6"
        Me.rueck6.Size = New System.Drawing.Size(56, 50)
        Me.rueck6.TabIndex = 213
        Me.rueck6.TabStop = False
        '
        'rueck5
        '
        Me.rueck5.BackgroundImage = CType(resources.GetObject("rueck5.BackgroundImage"), System.Drawing.Image)
        Me.rueck5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rueck5.Location = New System.Drawing.Point(307, 209)
        Me.rueck5.Name = "rueck5"
        Me.rueck5.Size = New System.Drawing.Size(56, 50)
        Me.rueck5.TabIndex = 212
        Me.rueck5.TabStop = False
        '
        'rueck4
        '
        Me.rueck4.BackgroundImage = CType(resources.GetObject("rueck4.BackgroundImage"), System.Drawing.Image)
        Me.rueck4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rueck4.Location = New System.Drawing.Point(249, 209)
        Me.rueck4.Name = "rueck4"
        Me.rueck4.Size = New System.Drawing.Size(56, 50)
        Me.rueck4.TabIndex = 211
        Me.rueck4.TabStop = False
        '
        'rueck3
        '
        Me.rueck3.BackgroundImage = CType(resources.GetObject("rueck3.BackgroundImage"), System.Drawing.Image)
        Me.rueck3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rueck3.Location = New System.Drawing.Point(191, 209)
        Me.rueck3.Name = "rueck3"
        Me.rueck3.Size = New System.Drawing.Size(56, 50)
        Me.rueck3.TabIndex = 210
        Me.rueck3.TabStop = False
        '
        'rueck2
        '
        Me.rueck2.BackgroundImage = CType(resources.GetObject("rueck2.BackgroundImage"), System.Drawing.Image)
        Me.rueck2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rueck2.Location = New System.Drawing.Point(133, 209)
        Me.rueck2.Name = "rueck2"
        Me.rueck2.Size = New System.Drawing.Size(56, 50)
        Me.rueck2.TabIndex = 209
        Me.rueck2.TabStop = False
        '
        'rueck1
        '
        Me.rueck1.BackgroundImage = CType(resources.GetObject("rueck1.BackgroundImage"), System.Drawing.Image)
        Me.rueck1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rueck1.Location = New System.Drawing.Point(75, 209)
        Me.rueck1.Name = "rueck1"
        Me.rueck1.Size = New System.Drawing.Size(56, 50)
        Me.rueck1.TabIndex = 208
        Me.rueck1.TabStop = False
        '
        'rueck0
        '
        Me.rueck0.BackgroundImage = CType(resources.GetObject("rueck0.BackgroundImage"), System.Drawing.Image)
        Me.rueck0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rueck0.Location = New System.Drawing.Point(17, 209)
        Me.rueck0.Name = "rueck0"
        Me.rueck0.Size = New System.Drawing.Size(56, 50)
        Me.rueck0.TabIndex = 207
        Me.rueck0.TabStop = False
        '
        'oben150
        '
        Me.oben150.BackgroundImage = CType(resources.GetObject("oben150.BackgroundImage"), System.Drawing.Image)
        Me.oben150.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben150.Location = New System.Drawing.Point(597, 504)
        Me.oben150.Name = "oben150"
        Me.oben150.Size = New System.Drawing.Size(56, 50)
        Me.oben150.TabIndex = 269
        Me.oben150.TabStop = False
        '
        'oben145
        '
        Me.oben145.BackgroundImage = CType(resources.GetObject("oben145.BackgroundImage"), System.Drawing.Image)
        Me.oben145.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben145.Location = New System.Drawing.Point(539, 504)
        Me.oben145.Name = "oben145"
        Me.oben145.Size = New System.Drawing.Size(56, 50)
        Me.oben145.TabIndex = 268
        Me.oben145.TabStop = False
        '
        'oben140
        '
        Me.oben140.BackgroundImage = CType(resources.GetObject("oben140.BackgroundImage"), System.Drawing.Image)
        Me.oben140.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben140.Location = New System.Drawing.Point(481, 504)
        Me.oben140.Name = "oben140"
        Me.oben140.Size = New System.Drawing.Size(56, 50)
        Me.oben140.TabIndex = 267
        Me.oben140.TabStop = False
        '
        'oben135
        '
        Me.oben135.BackgroundImage = CType(resources.GetObject("oben135.BackgroundImage"), System.Drawing.Image)
        Me.oben135.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben135.Location = New System.Drawing.Point(423, 504)
        Me.oben135.Name = "oben135"
        Me.oben135.Size = New System.Drawing.Size(56, 50)
        Me.oben135.TabIndex = 266
        Me.oben135.TabStop = False
        '
        'oben130
        '
        Me.oben130.BackgroundImage = CType(resources.GetObject("oben130.BackgroundImage"), System.Drawing.Image)
        Me.oben130.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben130.Location = New System.Drawing.Point(365, 504)
        Me.oben130.Name = "oben130"
        Me.oben130.Size = New System.Drawing.Size(56, 50)
        Me.oben130.TabIndex = 265
        Me.oben130.TabStop = False
        '
        'oben125
        '
        Me.oben125.BackgroundImage = CType(resources.GetObject("oben125.BackgroundImage"), System.Drawing.Image)
        Me.oben125.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben125.Location = New System.Drawing.Point(307, 504)
        Me.oben125.Name = "oben125"
        Me.oben125.Size = New System.Drawing.Size(56, 50)
        Me.oben125.TabIndex = 264
        Me.oben125.TabStop = False
        '
        'oben120
        '
        Me.oben120.BackgroundImage = CType(resources.GetObject("oben120.BackgroundImage"), System.Drawing.Image)
        Me.oben120.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben120.Location = New System.Drawing.Point(249, 504)
        Me.oben120.Name = "oben120"
        Me.oben120.Size = New System.Drawing.Size(56, 50)
        Me.oben120.TabIndex = 263
        Me.oben120.TabStop = False
        '
        'oben115
        '
        Me.oben115.BackgroundImage = CType(resources.GetObject("oben115.BackgroundImage"), System.Drawing.Image)
        Me.oben115.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben115.Location = New System.Drawing.Point(191, 504)
        Me.oben115.Name = "oben115"
        Me.oben115.Size = New System.Drawing.Size(56, 50)
        Me.oben115.TabIndex = 262
        Me.oben115.TabStop = False
        '
        'oben110
        '
        Me.oben110.BackgroundImage = CType(resources.GetObject("oben110.BackgroundImage"), System.Drawing.Image)
        Me.oben110.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben110.Location = New System.Drawing.Point(133, 504)
        Me.oben110.Name = "oben110"
        Me.oben110.Size = New System.Drawing.Size(56, 50)
        Me.oben110.TabIndex = 261
        Me.oben110.TabStop = False
        '
        'oben105
        '
        Me.oben105.BackgroundImage = CType(resources.GetObject("oben105.BackgroundImage"), System.Drawing.Image)
        Me.oben105.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben105.Location = New System.Drawing.Point(75, 504)
        Me.oben105.Name = "oben105"
        Me.oben105.Size = New System.Drawing.Size(56, 50)
        Me.oben105.TabIndex = 260
        Me.oben105.TabStop = False
        '
        'oben100
        '
        Me.oben100.BackgroundImage = CType(resources.GetObject("oben100.BackgroundImage"), System.Drawing.Image)
        Me.oben100.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben100.Location = New System.Drawing.Point(17, 504)
        Me.oben100.Name = "oben100"
        Me.oben100.Size = New System.Drawing.Size(56, 50)
        Me.oben100.TabIndex = 259
        Me.oben100.TabStop = False
        '
        'oben95
        '
        Me.oben95.BackgroundImage = CType(resources.GetObject("oben95.BackgroundImage"), System.Drawing.Image)
        Me.oben95.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben95.Location = New System.Drawing.Point(539, 450)
        Me.oben95.Name = "oben95"
        Me.oben95.Size = New System.Drawing.Size(56, 50)
        Me.oben95.TabIndex = 258
        Me.oben95.TabStop = False
        '
        'oben90
        '
        Me.oben90.BackgroundImage = CType(resources.GetObject("oben90.BackgroundImage"), System.Drawing.Image)
        Me.oben90.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben90.Location = New System.Drawing.Point(481, 450)
        Me.oben90.Name = "oben90"
        Me.oben90.Size = New System.Drawing.Size(56, 50)
        Me.oben90.TabIndex = 257
        Me.oben90.TabStop = False
        '
        'oben85
        '
        Me.oben85.BackgroundImage = CType(resources.GetObject("oben85.BackgroundImage"), System.Drawing.Image)
        Me.oben85.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben85.Location = New System.Drawing.Point(423, 450)
        Me.oben85.Name = "oben85"
        Me.oben85.Size = New System.Drawing.Size(56, 50)
        Me.oben85.TabIndex = 256
        Me.oben85.TabStop = False
        '
        'oben80
        '
        Me.oben80.BackgroundImage = CType(resources.GetObject("oben80.BackgroundImage"), System.Drawing.Image)
        Me.oben80.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben80.Location = New System.Drawing.Point(365, 450)
        Me.oben80.Name = "oben80"
        Me.oben80.Size = New System.Drawing.Size(56, 50)
        Me.oben80.TabIndex = 255
        Me.oben80.TabStop = False
        '
        'oben75
        '
        Me.oben75.BackgroundImage = CType(resources.GetObject("oben75.BackgroundImage"), System.Drawing.Image)
        Me.oben75.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben75.Location = New System.Drawing.Point(307, 450)
        Me.oben75.Name = "oben75"
        Me.oben75.Size = New System.Drawing.Size(56, 50)
        Me.oben75.TabIndex = 254
        Me.oben75.TabStop = False
        '
        'oben70
        '
        Me.oben70.BackgroundImage = CType(resources.GetObject("oben70.BackgroundImage"), System.Drawing.Image)
        Me.oben70.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben70.Location = New System.Drawing.Point(249, 450)
        Me.oben70.Name = "oben70"
        Me.oben70.Size = New System.Drawing.Size(56, 50)
        Me.oben70.TabIndex = 253
        Me.oben70.TabStop = False
        '
        'oben65
        '
        Me.oben65.BackgroundImage = CType(resources.GetObject("oben65.BackgroundImage"), System.Drawing.Image)
        Me.oben65.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben65.Location = New System.Drawing.Point(191, 450)
        Me.oben65.Name = "oben65"
        Me.oben65.Size = New System.Drawing.Size(56, 50)
        Me.oben65.TabIndex = 252
        Me.oben65.TabStop = False
        '
        'oben60
        '
        Me.oben60.BackgroundImage = CType(resources.GetObject("oben60.BackgroundImage"), System.Drawing.Image)
        Me.oben60.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben60.Location = New System.Drawing.Point(133, 450)
        Me.oben60.Name = "oben60"
        Me.oben60.Size = New System.Drawing.Size(56, 50)
        Me.oben60.TabIndex = 251
        Me.oben60.TabStop = False
        '
        'oben55
        '
        Me.oben55.BackgroundImage = CType(resources.GetObject("oben55.BackgroundImage"), System.Drawing.Image)
        Me.oben55.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben55.Location = New System.Drawing.Point(75, 450)
        Me.oben55.Name = "oben55"
        Me.oben55.Size = New System.Drawing.Size(56, 50)
        Me.oben55.TabIndex = 250
        Me.oben55.TabStop = False
        '
        'oben50
        '
        Me.oben50.BackgroundImage = CType(resources.GetObject("oben50.BackgroundImage"), System.Drawing.Image)
        Me.oben50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben50.Location = New System.Drawing.Point(17, 450)
        Me.oben50.Name = "oben50"
        Me.oben50.Size = New System.Drawing.Size(56, 50)
        Me.oben50.TabIndex = 249
        Me.oben50.TabStop = False
        '
        'oben45
        '
        Me.oben45.BackgroundImage = CType(resources.GetObject("oben45.BackgroundImage"), System.Drawing.Image)
        Me.oben45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben45.Location = New System.Drawing.Point(539, 396)
        Me.oben45.Name = "oben45"
        Me.oben45.Size = New System.Drawing.Size(56, 50)
        Me.oben45.TabIndex = 248
        Me.oben45.TabStop = False
        '
        'oben40
        '
        Me.oben40.BackgroundImage = CType(resources.GetObject("oben40.BackgroundImage"), System.Drawing.Image)
        Me.oben40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben40.Location = New System.Drawing.Point(481, 396)
        Me.oben40.Name = "oben40"
        Me.oben40.Size = New System.Drawing.Size(56, 50)
        Me.oben40.TabIndex = 247
        Me.oben40.TabStop = False
        '
        'oben35
        '
        Me.oben35.BackgroundImage = CType(resources.GetObject("oben35.BackgroundImage"), System.Drawing.Image)
        Me.oben35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben35.Location = New System.Drawing.Point(423, 396)
        Me.oben35.Name = "oben35"
        Me.oben35.Size = New System.Drawing.Size(56, 50)
        Me.oben35.TabIndex = 246
        Me.oben35.TabStop = False
        '
        'oben30
        '
        Me.oben30.BackgroundImage = CType(resources.GetObject("oben30.BackgroundImage"), System.Drawing.Image)
        Me.oben30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben30.Location = New System.Drawing.Point(365, 396)
        Me.oben30.Name = "oben30"
        Me.oben30.Size = New System.Drawing.Size(56, 50)
        Me.oben30.TabIndex = 245
        Me.oben30.TabStop = False
        '
        'oben25
        '
        Me.oben25.BackgroundImage = CType(resources.GetObject("oben25.BackgroundImage"), System.Drawing.Image)
        Me.oben25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben25.Location = New System.Drawing.Point(307, 396)
        Me.oben25.Name = "oben25"
        Me.oben25.Size = New System.Drawing.Size(56, 50)
        Me.oben25.TabIndex = 244
        Me.oben25.TabStop = False
        '
        'oben20
        '
        Me.oben20.BackgroundImage = CType(resources.GetObject("oben20.BackgroundImage"), System.Drawing.Image)
        Me.oben20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben20.Location = New System.Drawing.Point(249, 396)
        Me.oben20.Name = "oben20"
        Me.oben20.Size = New System.Drawing.Size(56, 50)
        Me.oben20.TabIndex = 243
        Me.oben20.TabStop = False
        '
        'oben15
        '
        Me.oben15.BackgroundImage = CType(resources.GetObject("oben15.BackgroundImage"), System.Drawing.Image)
        Me.oben15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben15.Location = New System.Drawing.Point(191, 396)
        Me.oben15.Name = "oben15"
        Me.oben15.Size = New System.Drawing.Size(56, 50)
        Me.oben15.TabIndex = 242
        Me.oben15.TabStop = False
        '
        'oben10
        '
        Me.oben10.BackgroundImage = CType(resources.GetObject("oben10.BackgroundImage"), System.Drawing.Image)
        Me.oben10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben10.Location = New System.Drawing.Point(133, 396)
        Me.oben10.Name = "oben10"
        Me.oben10.Size = New System.Drawing.Size(56, 50)
        Me.oben10.TabIndex = 241
        Me.oben10.TabStop = False
        '
        'oben5
        '
        Me.oben5.BackgroundImage = CType(resources.GetObject("oben5.BackgroundImage"), System.Drawing.Image)
        Me.oben5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben5.Location = New System.Drawing.Point(75, 396)
        Me.oben5.Name = "oben5"
        Me.oben5.Size = New System.Drawing.Size(56, 50)
        Me.oben5.TabIndex = 240
        Me.oben5.TabStop = False
        '
        'oben0
        '
        Me.oben0.BackgroundImage = CType(resources.GetObject("oben0.BackgroundImage"), System.Drawing.Image)
        Me.oben0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben0.Location = New System.Drawing.Point(17, 396)
        Me.oben0.Name = "oben0"
        Me.oben0.Size = New System.Drawing.Size(56, 50)
        Me.oben0.TabIndex = 239
        Me.oben0.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(14, 381)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(146, 13)
        Me.Label5.TabIndex = 238
        Me.Label5.Text = "Oben 0-180 Grad 5er Schritte"
        '
        'oben180
        '
        Me.oben180.BackgroundImage = CType(resources.GetObject("oben180.BackgroundImage"), System.Drawing.Image)
        Me.oben180.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben180.Location = New System.Drawing.Point(307, 560)
        Me.oben180.Name = "oben180"
        Me.oben180.Size = New System.Drawing.Size(56, 50)
        Me.oben180.TabIndex = 275
        Me.oben180.TabStop = False
        '
        'oben175
        '
        Me.oben175.BackgroundImage = CType(resources.GetObject("oben175.BackgroundImage"), System.Drawing.Image)
        Me.oben175.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben175.Location = New System.Drawing.Point(249, 560)
        Me.oben175.Name = "oben175"
        Me.oben175.Size = New System.Drawing.Size(56, 50)
        Me.oben175.TabIndex = 274
        Me.oben175.TabStop = False
        '
        'oben170
        '
        Me.oben170.BackgroundImage = CType(resources.GetObject("oben170.BackgroundImage"), System.Drawing.Image)
        Me.oben170.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben170.Location = New System.Drawing.Point(191, 560)
        Me.oben170.Name = "oben170"
        Me.oben170.Size = New System.Drawing.Size(56, 50)
        Me.oben170.TabIndex = 273
        Me.oben170.TabStop = False
        '
        'oben165
        '
        Me.oben165.BackgroundImage = CType(resources.GetObject("oben165.BackgroundImage"), System.Drawing.Image)
        Me.oben165.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben165.Location = New System.Drawing.Point(133, 560)
        Me.oben165.Name = "oben165"
        Me.oben165.Size = New System.Drawing.Size(56, 50)
        Me.oben165.TabIndex = 272
        Me.oben165.TabStop = False
        '
        'oben160
        '
        Me.oben160.BackgroundImage = CType(resources.GetObject("oben160.BackgroundImage"), System.Drawing.Image)
        Me.oben160.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben160.Location = New System.Drawing.Point(75, 560)
        Me.oben160.Name = "oben160"
        Me.oben160.Size = New System.Drawing.Size(56, 50)
        Me.oben160.TabIndex = 271
        Me.oben160.TabStop = False
        '
        'oben155
        '
        Me.oben155.BackgroundImage = CType(resources.GetObject("oben155.BackgroundImage"), System.Drawing.Image)
        Me.oben155.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.oben155.Location = New System.Drawing.Point(17, 560)
        Me.oben155.Name = "oben155"
        Me.oben155.Size = New System.Drawing.Size(56, 50)
        Me.oben155.TabIndex = 270
        Me.oben155.TabStop = False
        '
        'obenM180
        '
        Me.obenM180.BackgroundImage = CType(resources.GetObject("obenM180.BackgroundImage"), System.Drawing.Image)
        Me.obenM180.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM180.Location = New System.Drawing.Point(975, 560)
        Me.obenM180.Name = "obenM180"
        Me.obenM180.Size = New System.Drawing.Size(56, 50)
        Me.obenM180.TabIndex = 313
        Me.obenM180.TabStop = False
        '
        'obenM175
        '
        Me.obenM175.BackgroundImage = CType(resources.GetObject("obenM175.BackgroundImage"), System.Drawing.Image)
        Me.obenM175.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM175.Location = New System.Drawing.Point(917, 560)
        Me.obenM175.Name = "obenM175"
        Me.obenM175.Size = New System.Drawing.Size(56, 50)
        Me.obenM175.TabIndex = 312
        Me.obenM175.TabStop = False
        '
        'obenM170
        '
        Me.obenM170.BackgroundImage = CType(resources.GetObject("obenM170.BackgroundImage"), System.Drawing.Image)
        Me.obenM170.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM170.Location = New System.Drawing.Point(859, 560)
        Me.obenM170.Name = "obenM170"
        Me.obenM170.Size = New System.Drawing.Size(56, 50)
        Me.obenM170.TabIndex = 311
        Me.obenM170.TabStop = False
        '
        'obenM165
        '
        Me.obenM165.BackgroundImage = CType(resources.GetObject("obenM165.BackgroundImage"), System.Drawing.Image)
        Me.obenM165.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM165.Location = New System.Drawing.Point(801, 560)
        Me.obenM165.Name = "obenM165"
        Me.obenM165.Size = New System.Drawing.Size(56, 50)
        Me.obenM165.TabIndex = 310
        Me.obenM165.TabStop = False
        '
        'obenM160
        '
        Me.obenM160.BackgroundImage = CType(resources.GetObject("obenM160.BackgroundImage"), System.Drawing.Image)
        Me.obenM160.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM160.Location = New System.Drawing.Point(743, 560)
        Me.obenM160.Name = "obenM160"
        Me.obenM160.Size = New System.Drawing.Size(56, 50)
        Me.obenM160.TabIndex = 309
        Me.obenM160.TabStop = False
        '
        'obenM155
        '
        Me.obenM155.BackgroundImage = CType(resources.GetObject("obenM155.BackgroundImage"), System.Drawing.Image)
        Me.obenM155.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM155.Location = New System.Drawing.Point(685, 560)
        Me.obenM155.Name = "obenM155"
        Me.obenM155.Size = New System.Drawing.Size(56, 50)
        Me.obenM155.TabIndex = 308
        Me.obenM155.TabStop = False
        '
        'obenM150
        '
        Me.obenM150.BackgroundImage = CType(resources.GetObject("obenM150.BackgroundImage"), System.Drawing.Image)
        Me.obenM150.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM150.Location = New System.Drawing.Point(1265, 504)
        Me.obenM150.Name = "obenM150"
        Me.obenM150.Size = New System.Drawing.Size(56, 50)
        Me.obenM150.TabIndex = 307
        Me.obenM150.TabStop = False
        '
        'obenM145
        '
        Me.obenM145.BackgroundImage = CType(resources.GetObject("obenM145.BackgroundImage"), System.Drawing.Image)
        Me.obenM145.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM145.Location = New System.Drawing.Point(1207, 504)
        Me.obenM145.Name = "obenM145"
        Me.obenM145.Size = New System.Drawing.Size(56, 50)
        Me.obenM145.TabIndex = 306
        Me.obenM145.TabStop = False
        '
        'obenM140
        '
        Me.obenM140.BackgroundImage = CType(resources.GetObject("obenM140.BackgroundImage"), System.Drawing.Image)
        Me.obenM140.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM140.Location = New System.Drawing.Point(1149, 504)
        Me.obenM140.Name = "obenM140"
        Me.obenM140.Size = New System.Drawing.Size(56, 50)
        Me.obenM140.TabIndex = 305
        Me.obenM140.TabStop = False
        '
        'obenM135
        '
        Me.obenM135.BackgroundImage = CType(resources.GetObject("obenM135.BackgroundImage"), System.Drawing.Image)
        Me.obenM135.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM135.Location = New System.Drawing.Point(1091, 504)
        Me.obenM135.Name = "obenM135"
        Me.obenM135.Size = New System.Drawing.Size(56, 50)
        Me.obenM135.TabIndex = 304
        Me.obenM135.TabStop = False
        '
        'obenM130
        '
        Me.obenM130.BackgroundImage = CType(resources.GetObject("obenM130.BackgroundImage"), System.Drawing.Image)
        Me.obenM130.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM130.Location = New System.Drawing.Point(1033, 504)
        Me.obenM130.Name = "obenM130"
        Me.obenM130.Size = New System.Drawing.Size(56, 50)
        Me.obenM130.TabIndex = 303
        Me.obenM130.TabStop = False
        '
        'obenM125
        '
        Me.obenM125.BackgroundImage = CType(resources.GetObject("obenM125.BackgroundImage"), System.Drawing.Image)
        Me.obenM125.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM125.Location = New System.Drawing.Point(975, 504)
        Me.obenM125.Name = "obenM125"
        Me.obenM125.Size = New System.Drawing.Size(56, 50)
        Me.obenM125.TabIndex = 302
        Me.obenM125.TabStop = False
        '
        'obenM120
        '
        Me.obenM120.BackgroundImage = CType(resources.GetObject("obenM120.BackgroundImage"), System.Drawing.Image)
        Me.obenM120.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM120.Location = New System.Drawing.Point(917, 504)
        Me.obenM120.Name = "obenM120"
        Me.obenM120.Size = New System.Drawing.Size(56, 50)
        Me.obenM120.TabIndex = 301
        Me.obenM120.TabStop = False
        '
        'obenM115
        '
        Me.obenM115.BackgroundImage = CType(resources.GetObject("obenM115.BackgroundImage"), System.Drawing.Image)
        Me.obenM115.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM115.Location = New System.Drawing.Point(859, 504)
        Me.obenM115.Name = "obenM115"
        Me.obenM115.Size = New System.Drawing.Size(56, 50)
        Me.obenM115.TabIndex = 300
        Me.obenM115.TabStop = False
        '
        'obenM110
        '
        Me.obenM110.BackgroundImage = CType(resources.GetObject("obenM110.BackgroundImage"), System.Drawing.Image)
        Me.obenM110.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM110.Location = New System.Drawing.Point(801, 504)
        Me.obenM110.Name = "obenM110"
        Me.obenM110.Size = New System.Drawing.Size(56, 50)
        Me.obenM110.TabIndex = 299
        Me.obenM110.TabStop = False
        '
        'obenM105
        '
        Me.obenM105.BackgroundImage = CType(resources.GetObject("obenM105.BackgroundImage"), System.Drawing.Image)
        Me.obenM105.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM105.Location = New System.Drawing.Point(743, 504)
        Me.obenM105.Name = "obenM105"
        Me.obenM105.Size = New System.Drawing.Size(56, 50)
        Me.obenM105.TabIndex = 298
        Me.obenM105.TabStop = False
        '
        'obenM100
        '
        Me.obenM100.BackgroundImage = CType(resources.GetObject("obenM100.BackgroundImage"), System.Drawing.Image)
        Me.obenM100.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM100.Location = New System.Drawing.Point(685, 504)
        Me.obenM100.Name = "obenM100"
        Me.obenM100.Size = New System.Drawing.Size(56, 50)
        Me.obenM100.TabIndex = 297
        Me.obenM100.TabStop = False
        '
        'obenM95
        '
        Me.obenM95.BackgroundImage = CType(resources.GetObject("obenM95.BackgroundImage"), System.Drawing.Image)
        Me.obenM95.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM95.Location = New System.Drawing.Point(1207, 450)
        Me.obenM95.Name = "obenM95"
        Me.obenM95.Size = New System.Drawing.Size(56, 50)
        Me.obenM95.TabIndex = 296
        Me.obenM95.TabStop = False
        '
        'obenM90
        '
        Me.obenM90.BackgroundImage = CType(resources.GetObject("obenM90.BackgroundImage"), System.Drawing.Image)
        Me.obenM90.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM90.Location = New System.Drawing.Point(1149, 450)
        Me.obenM90.Name = "obenM90"
        Me.obenM90.Size = New System.Drawing.Size(56, 50)
        Me.obenM90.TabIndex = 295
        Me.obenM90.TabStop = False
        '
        'obenM85
        '
        Me.obenM85.BackgroundImage = CType(resources.GetObject("obenM85.BackgroundImage"), System.Drawing.Image)
        Me.obenM85.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM85.Location = New System.Drawing.Point(1091, 450)
        Me.obenM85.Name = "obenM85"
        Me.obenM85.Size = New System.Drawing.Size(56, 50)
        Me.obenM85.TabIndex = 294
        Me.obenM85.TabStop = False
        '
        'obenM80
        '
        Me.obenM80.BackgroundImage = CType(resources.GetObject("obenM80.BackgroundImage"), System.Drawing.Image)
        Me.obenM80.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM80.Location = New System.Drawing.Point(1033, 450)
        Me.obenM80.Name = "obenM80"
        Me.obenM80.Size = New System.Drawing.Size(56, 50)
        Me.obenM80.TabIndex = 293
        Me.obenM80.TabStop = False
        '
        'obenM75
        '
        Me.obenM75.BackgroundImage = CType(resources.GetObject("obenM75.BackgroundImage"), System.Drawing.Image)
        Me.obenM75.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM75.Location = New System.Drawing.Point(975, 450)
        Me.obenM75.Name = "obenM75"
        Me.obenM75.Size = New System.Drawing.Size(56, 50)
        Me.obenM75.TabIndex = 292
        Me.obenM75.TabStop = False
        '
        'obenM70
        '
        Me.obenM70.BackgroundImage = CType(resources.GetObject("obenM70.BackgroundImage"), System.Drawing.Image)
        Me.obenM70.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM70.Location = New System.Drawing.Point(917, 450)
        Me.obenM70.Name = "obenM70"
        Me.obenM70.Size = New System.Drawing.Size(56, 50)
        Me.obenM70.TabIndex = 291
        Me.obenM70.TabStop = False
        '
        'obenM65
        '
        Me.obenM65.BackgroundImage = CType(resources.GetObject("obenM65.BackgroundImage"), System.Drawing.Image)
        Me.obenM65.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM65.Location = New System.Drawing.Point(859, 450)
        Me.obenM65.Name = "obenM65"
        Me.obenM65.Size = New System.Drawing.Size(56, 50)
        Me.obenM65.TabIndex = 290
        Me.obenM65.TabStop = False
        '
        'obenM60
        '
        Me.obenM60.BackgroundImage = CType(resources.GetObject("obenM60.BackgroundImage"), System.Drawing.Image)
        Me.obenM60.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM60.Location = New System.Drawing.Point(801, 450)
        Me.obenM60.Name = "obenM60"
        Me.obenM60.Size = New System.Drawing.Size(56, 50)
        Me.obenM60.TabIndex = 289
        Me.obenM60.TabStop = False
        '
        'obenM55
        '
        Me.obenM55.BackgroundImage = CType(resources.GetObject("obenM55.BackgroundImage"), System.Drawing.Image)
        Me.obenM55.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM55.Location = New System.Drawing.Point(743, 450)
        Me.obenM55.Name = "obenM55"
        Me.obenM55.Size = New System.Drawing.Size(56, 50)
        Me.obenM55.TabIndex = 288
        Me.obenM55.TabStop = False
        '
        'obenM50
        '
        Me.obenM50.BackgroundImage = CType(resources.GetObject("obenM50.BackgroundImage"), System.Drawing.Image)
        Me.obenM50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM50.Location = New System.Drawing.Point(685, 450)
        Me.obenM50.Name = "obenM50"
        Me.obenM50.Size = New System.Drawing.Size(56, 50)
        Me.obenM50.TabIndex = 287
        Me.obenM50.TabStop = False
        '
        'obenM45
        '
        Me.obenM45.BackgroundImage = CType(resources.GetObject("obenM45.BackgroundImage"), System.Drawing.Image)
        Me.obenM45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM45.Location = New System.Drawing.Point(1207, 396)
        Me.obenM45.Name = "obenM45"
        Me.obenM45.Size = New System.Drawing.Size(56, 50)
        Me.obenM45.TabIndex = 286
        Me.obenM45.TabStop = False
        '
        'obenM40
        '
        Me.obenM40.BackgroundImage = CType(resources.GetObject("obenM40.BackgroundImage"), System.Drawing.Image)
        Me.obenM40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM40.Location = New System.Drawing.Point(1149, 396)
        Me.obenM40.Name = "obenM40"
        Me.obenM40.Size = New System.Drawing.Size(56, 50)
        Me.obenM40.TabIndex = 285
        Me.obenM40.TabStop = False
        '
        'obenM35
        '
        Me.obenM35.BackgroundImage = CType(resources.GetObject("obenM35.BackgroundImage"), System.Drawing.Image)
        Me.obenM35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM35.Location = New System.Drawing.Point(1091, 396)
        Me.obenM35.Name = "obenM35"
        Me.obenM35.Size = New System.Drawing.Size(56, 50)
        Me.obenM35.TabIndex = 284
        Me.obenM35.TabStop = False
        '
        'obenM30
        '
        Me.obenM30.BackgroundImage = CType(resources.GetObject("obenM30.BackgroundImage"), System.Drawing.Image)
        Me.obenM30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM30.Location = New System.Drawing.Point(1033, 396)
        Me.obenM30.Name = "obenM30"
        Me.obenM30.Size = New System.Drawing.Size(56, 50)
        Me.obenM30.TabIndex = 283
        Me.obenM30.TabStop = False
        '
        'obenM25
        '
        Me.obenM25.BackgroundImage = CType(resources.GetObject("obenM25.BackgroundImage"), System.Drawing.Image)
        Me.obenM25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM25.Location = New System.Drawing.Point(975, 396)
        Me.obenM25.Name = "obenM25"
        Me.obenM25.Size = New System.Drawing.Size(56, 50)
        Me.obenM25.TabIndex = 282
        Me.obenM25.TabStop = False
        '
        'obenM20
        '
        Me.obenM20.BackgroundImage = CType(resources.GetObject("obenM20.BackgroundImage"), System.Drawing.Image)
        Me.obenM20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM20.Location = New System.Drawing.Point(917, 396)
        Me.obenM20.Name = "obenM20"
        Me.obenM20.Size = New System.Drawing.Size(56, 50)
        Me.obenM20.TabIndex = 281
        Me.obenM20.TabStop = False
        '
        'obenM15
        '
        Me.obenM15.BackgroundImage = CType(resources.GetObject("obenM15.BackgroundImage"), System.Drawing.Image)
        Me.obenM15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM15.Location = New System.Drawing.Point(859, 396)
        Me.obenM15.Name = "obenM15"
        Me.obenM15.Size = New System.Drawing.Size(56, 50)
        Me.obenM15.TabIndex = 280
        Me.obenM15.TabStop = False
        '
        'obenM10
        '
        Me.obenM10.BackgroundImage = CType(resources.GetObject("obenM10.BackgroundImage"), System.Drawing.Image)
        Me.obenM10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM10.Location = New System.Drawing.Point(801, 396)
        Me.obenM10.Name = "obenM10"
        Me.obenM10.Size = New System.Drawing.Size(56, 50)
        Me.obenM10.TabIndex = 279
        Me.obenM10.TabStop = False
        '
        'obenM5
        '
        Me.obenM5.BackgroundImage = CType(resources.GetObject("obenM5.BackgroundImage"), System.Drawing.Image)
        Me.obenM5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM5.Location = New System.Drawing.Point(743, 396)
        Me.obenM5.Name = "obenM5"
        Me.obenM5.Size = New System.Drawing.Size(56, 50)
        Me.obenM5.TabIndex = 278
        Me.obenM5.TabStop = False
        '
        'obenM0
        '
        Me.obenM0.BackgroundImage = CType(resources.GetObject("obenM0.BackgroundImage"), System.Drawing.Image)
        Me.obenM0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.obenM0.Location = New System.Drawing.Point(685, 396)
        Me.obenM0.Name = "obenM0"
        Me.obenM0.Size = New System.Drawing.Size(56, 50)
        Me.obenM0.TabIndex = 277
        Me.obenM0.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(682, 381)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(158, 13)
        Me.Label6.TabIndex = 276
        Me.Label6.Text = "Oben 180-360 Grad 5er Schritte"
        '
        'GP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1346, 635)
        Me.ControlBox = False
        Me.Controls.Add(Me.obenM180)
        Me.Controls.Add(Me.obenM175)
        Me.Controls.Add(Me.obenM170)
        Me.Controls.Add(Me.obenM165)
        Me.Controls.Add(Me.obenM160)
        Me.Controls.Add(Me.obenM155)
        Me.Controls.Add(Me.obenM150)
        Me.Controls.Add(Me.obenM145)
        Me.Controls.Add(Me.obenM140)
        Me.Controls.Add(Me.obenM135)
        Me.Controls.Add(Me.obenM130)
        Me.Controls.Add(Me.obenM125)
        Me.Controls.Add(Me.obenM120)
        Me.Controls.Add(Me.obenM115)
        Me.Controls.Add(Me.obenM110)
        Me.Controls.Add(Me.obenM105)
        Me.Controls.Add(Me.obenM100)
        Me.Controls.Add(Me.obenM95)
        Me.Controls.Add(Me.obenM90)
        Me.Controls.Add(Me.obenM85)
        Me.Controls.Add(Me.obenM80)
        Me.Controls.Add(Me.obenM75)
        Me.Controls.Add(Me.obenM70)
        Me.Controls.Add(Me.obenM65)
        Me.Controls.Add(Me.obenM60)
        Me.Controls.Add(Me.obenM55)
        Me.Controls.Add(Me.obenM50)
        Me.Controls.Add(Me.obenM45)
        Me.Controls.Add(Me.obenM40)
        Me.Controls.Add(Me.obenM35)
        Me.Controls.Add(Me.obenM30)
        Me.Controls.Add(Me.obenM25)
        Me.Controls.Add(Me.obenM20)
        Me.Controls.Add(Me.obenM15)
        Me.Controls.Add(Me.obenM10)
        Me.Controls.Add(Me.obenM5)
        Me.Controls.Add(Me.obenM0)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.oben180)
        Me.Controls.Add(Me.oben175)
        Me.Controls.Add(Me.oben170)
        Me.Controls.Add(Me.oben165)
        Me.Controls.Add(Me.oben160)
        Me.Controls.Add(Me.oben155)
        Me.Controls.Add(Me.oben150)
        Me.Controls.Add(Me.oben145)
        Me.Controls.Add(Me.oben140)
        Me.Controls.Add(Me.oben135)
        Me.Controls.Add(Me.oben130)
        Me.Controls.Add(Me.oben125)
        Me.Controls.Add(Me.oben120)
        Me.Controls.Add(Me.oben115)
        Me.Controls.Add(Me.oben110)
        Me.Controls.Add(Me.oben105)
        Me.Controls.Add(Me.oben100)
        Me.Controls.Add(Me.oben95)
        Me.Controls.Add(Me.oben90)
        Me.Controls.Add(Me.oben85)
        Me.Controls.Add(Me.oben80)
        Me.Controls.Add(Me.oben75)
        Me.Controls.Add(Me.oben70)
        Me.Controls.Add(Me.oben65)
        Me.Controls.Add(Me.oben60)
        Me.Controls.Add(Me.oben55)
        Me.Controls.Add(Me.oben50)
        Me.Controls.Add(Me.oben45)
        Me.Controls.Add(Me.oben40)
        Me.Controls.Add(Me.oben35)
        Me.Controls.Add(Me.oben30)
        Me.Controls.Add(Me.oben25)
        Me.Controls.Add(Me.oben20)
        Me.Controls.Add(Me.oben15)
        Me.Controls.Add(Me.oben10)
        Me.Controls.Add(Me.oben5)
        Me.Controls.Add(Me.oben0)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.rueck30)
        Me.Controls.Add(Me.rueck29)
        Me.Controls.Add(Me.rueck28)
        Me.Controls.Add(Me.rueck27)
        Me.Controls.Add(Me.rueck26)
        Me.Controls.Add(Me.rueck25)
        Me.Controls.Add(Me.rueck24)
        Me.Controls.Add(Me.rueck23)
        Me.Controls.Add(Me.rueck22)
        Me.Controls.Add(Me.rueck21)
        Me.Controls.Add(Me.rueck20)
        Me.Controls.Add(Me.rueck19)
        Me.Controls.Add(Me.rueck18)
        Me.Controls.Add(Me.rueck17)
        Me.Controls.Add(Me.rueck16)
        Me.Controls.Add(Me.rueck15)
        Me.Controls.Add(Me.rueck14)
        Me.Controls.Add(Me.rueck13)
        Me.Controls.Add(Me.rueck12)
        Me.Controls.Add(Me.rueck11)
        Me.Controls.Add(Me.rueck10)
        Me.Controls.Add(Me.rueck9)
        Me.Controls.Add(Me.rueck8)
        Me.Controls.Add(Me.rueck7)
        Me.Controls.Add(Me.rueck6)
        Me.Controls.Add(Me.rueck5)
        Me.Controls.Add(Me.rueck4)
        Me.Controls.Add(Me.rueck3)
        Me.Controls.Add(Me.rueck2)
        Me.Controls.Add(Me.rueck1)
        Me.Controls.Add(Me.rueck0)
        Me.Controls.Add(Me.vor30)
        Me.Controls.Add(Me.vor29)
        Me.Controls.Add(Me.vor28)
        Me.Controls.Add(Me.vor27)
        Me.Controls.Add(Me.vor26)
        Me.Controls.Add(Me.vor25)
        Me.Controls.Add(Me.vor24)
        Me.Controls.Add(Me.vor23)
        Me.Controls.Add(Me.vor22)
        Me.Controls.Add(Me.vor21)
        Me.Controls.Add(Me.vor20)
        Me.Controls.Add(Me.vor19)
        Me.Controls.Add(Me.vor18)
        Me.Controls.Add(Me.vor17)
        Me.Controls.Add(Me.vor16)
        Me.Controls.Add(Me.vor15)
        Me.Controls.Add(Me.vor14)
        Me.Controls.Add(Me.vor13)
        Me.Controls.Add(Me.vor12)
        Me.Controls.Add(Me.vor11)
        Me.Controls.Add(Me.vor10)
        Me.Controls.Add(Me.vor9)
        Me.Controls.Add(Me.vor8)
        Me.Controls.Add(Me.vor7)
        Me.Controls.Add(Me.vor6)
        Me.Controls.Add(Me.vor5)
        Me.Controls.Add(Me.vor4)
        Me.Controls.Add(Me.vor3)
        Me.Controls.Add(Me.vor2)
        Me.Controls.Add(Me.vor1)
        Me.Controls.Add(Me.vor0)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SeitlichR30)
        Me.Controls.Add(Me.SeitlichR29)
        Me.Controls.Add(Me.SeitlichR28)
        Me.Controls.Add(Me.SeitlichR27)
        Me.Controls.Add(Me.SeitlichR26)
        Me.Controls.Add(Me.SeitlichR25)
        Me.Controls.Add(Me.SeitlichR24)
        Me.Controls.Add(Me.SeitlichR23)
        Me.Controls.Add(Me.SeitlichR22)
        Me.Controls.Add(Me.SeitlichR21)
        Me.Controls.Add(Me.SeitlichR20)
        Me.Controls.Add(Me.SeitlichR19)
        Me.Controls.Add(Me.SeitlichR18)
        Me.Controls.Add(Me.SeitlichR17)
        Me.Controls.Add(Me.SeitlichR16)
        Me.Controls.Add(Me.SeitlichR15)
        Me.Controls.Add(Me.SeitlichR14)
        Me.Controls.Add(Me.SeitlichR13)
        Me.Controls.Add(Me.SeitlichR12)
        Me.Controls.Add(Me.SeitlichR11)
        Me.Controls.Add(Me.SeitlichR10)
        Me.Controls.Add(Me.SeitlichR9)
        Me.Controls.Add(Me.SeitlichR8)
        Me.Controls.Add(Me.SeitlichR7)
        Me.Controls.Add(Me.SeitlichR6)
        Me.Controls.Add(Me.SeitlichR5)
        Me.Controls.Add(Me.SeitlichR4)
        Me.Controls.Add(Me.SeitlichR3)
        Me.Controls.Add(Me.SeitlichR2)
        Me.Controls.Add(Me.SeitlichR1)
        Me.Controls.Add(Me.SeitlichR0)
        Me.Controls.Add(Me.SeitlichL30)
        Me.Controls.Add(Me.SeitlichL29)
        Me.Controls.Add(Me.SeitlichL28)
        Me.Controls.Add(Me.SeitlichL27)
        Me.Controls.Add(Me.SeitlichL26)
        Me.Controls.Add(Me.SeitlichL25)
        Me.Controls.Add(Me.SeitlichL24)
        Me.Controls.Add(Me.SeitlichL23)
        Me.Controls.Add(Me.SeitlichL22)
        Me.Controls.Add(Me.SeitlichL21)
        Me.Controls.Add(Me.SeitlichL20)
        Me.Controls.Add(Me.SeitlichL19)
        Me.Controls.Add(Me.SeitlichL18)
        Me.Controls.Add(Me.SeitlichL17)
        Me.Controls.Add(Me.SeitlichL16)
        Me.Controls.Add(Me.SeitlichL15)
        Me.Controls.Add(Me.SeitlichL14)
        Me.Controls.Add(Me.SeitlichL13)
        Me.Controls.Add(Me.SeitlichL12)
        Me.Controls.Add(Me.SeitlichL11)
        Me.Controls.Add(Me.SeitlichL10)
        Me.Controls.Add(Me.SeitlichL9)
        Me.Controls.Add(Me.SeitlichL8)
        Me.Controls.Add(Me.SeitlichL7)
        Me.Controls.Add(Me.SeitlichL6)
        Me.Controls.Add(Me.SeitlichL5)
        Me.Controls.Add(Me.SeitlichL4)
        Me.Controls.Add(Me.SeitlichL3)
        Me.Controls.Add(Me.SeitlichL2)
        Me.Controls.Add(Me.SeitlichL1)
        Me.Controls.Add(Me.SeitlichL0)
        Me.Name = "GP"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "GP"
        CType(Me.SeitlichL0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichL2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichL3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichL4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichL5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichL6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichL7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichL8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichL9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichL10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichL11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichL12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichL13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichL14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichL15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichL16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichL17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichL18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichL19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichL20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichL21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichL22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichL23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichL24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichL25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichL26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichL27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichL28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichL29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichL30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichR30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichR29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichR28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichR27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichR26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichR25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichR24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichR23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichR22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichR21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichR20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichR19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichR18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichR17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichR16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichR15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichR14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichR13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichR12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichR11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichR10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichR9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichR8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichR7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichR6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichR5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichR4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichR3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichR2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichR1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeitlichR0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vor0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vor3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vor4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vor5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vor6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vor7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vor8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vor9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vor19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vor18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vor17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vor16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vor15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vor14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vor13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vor12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vor11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vor10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vor29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vor28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vor27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vor26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vor25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vor24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vor23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vor22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vor21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vor20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vor30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rueck30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rueck29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rueck28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rueck27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rueck26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rueck25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rueck24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rueck23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rueck22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rueck21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rueck20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rueck19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rueck18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rueck17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rueck16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rueck15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rueck14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rueck13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rueck12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rueck11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rueck10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rueck9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rueck8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rueck7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rueck6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rueck5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rueck4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rueck3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rueck2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rueck1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rueck0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben145, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben135, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben180, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben170, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben165, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben160, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oben155, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM180, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM170, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM165, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM160, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM155, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM145, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM135, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.obenM0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
