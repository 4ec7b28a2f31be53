Public Module Cst
    '--- Constantes
    Public Const cPathAppliTMP As String = "c:\tmp"

    '#TMAJ
    Public Const cNbItemsTMAJ As Integer = 11
    '-Domaine TMAJ-4 (TMAJ4 - Mise à Jour des Bases)
    Public Const TMAJ4_IP As String = "93.174.146.11"
    ''' <summary>
    ''' Many entries share port "4334". Each has its own constant, so changing one affects that
    ''' entry alone.
    ''' </summary>
    Public Const TMAJ4_PORT As String = "4334"
    Public Const TMAJ4_Name As String = "TMAJ4"
    ''' <summary>
    ''' Host names rather than addresses. Passed to AddCheckURL with a False status, one is reported
    ''' as "KO ! [URL non résolue]".
    ''' </summary>
    Public Const TMAJ4_URL As String = "pmaj-osi.sesam-vitale.fr"

    Public Const TMAJ4PXV2_IP As String = "203.0.113.37"
    Public Const TMAJ4PXV2_PORT As String = "4334"

    '-Serveurs TMAJEXP (Service d'Accompagnement à l'Evolution SESAM-Vitale) 
    Public Const TMAJ4Exp_IP As String = "93.174.146.12"
    Public Const TMAJ4Exp_PORT As String = "4334"
    Public Const TMAJ4Exp_Name As String = "TMAJ4Exp"
    Public Const TMAJ4Exp_URL As String = "pmaj-osi-experim.sesam-vitale.fr"

    '-Serveurs INGETMAJ3 (MAJ Automatique and et FSE PXV3)

    '-Serveur PROD TPS MAJ Lanberen
    Public Const IngeTmaj_Name As String = "IngeTmaj"
    Public Const IngeTmaj_IP As String = "203.0.113.19"
    Public Const IngeTmaj_URL As String = "servicepxv3-prod.vendor.example"
    Public Const IngeTmaj_PORT As String = "4334"

    '-Serveur BCK TPS MAJ Lanberen 
    Public Const IngeTmajBck_Name As String = "IngeTmajBck"
    Public Const IngeTmajBck_IP As String = "203.0.113.9"
    Public Const IngeTmajBck_URL As String = "servicepxv3-back.vendor.example"
    Public Const IngeTmajBck_PORT As String = "4334"

    '-Serveur INTG TPS MAJ Lanberen (Integration)
    Public Const IngeTmajIntg_Name As String = "IngeTmajIntg"
    Public Const IngeTmajIntg_IP As String = "203.0.113.31"
    Public Const IngeTmajIntg_URL As String = "servicepxv3-int.vendor.example"
    Public Const IngeTmajIntg_PORT As String = "4334"

    '#SESAM
    Public Const cNbItemsSESAM As Integer = 3
    '-Domaine SESAM-Vitale / Serveurs Simphonie
    '-Pas d'IP statique pour la prod (résoudre par nom)
    Public Const FF_PlugIn_Name As String = "CPS2ter-2020_Firefox@asipsante.fr"

    '#TELIUM
    Public Const cNbItemsTELIUM As Integer = 9
    '-Domaine Paiement (Environnement de Paiement Ingenico / Telium Produits Systèmes Navigation EPI)
    Public Const TELIUM_INGESTATE_PROD_IP As String = "203.0.113.15"
    Public Const TELIUM_INGESTATE_PROD_PORT As String = "4334"

    '-Serveur prod tests 
    Public Const INGESTATE_PROD2_IP As String = "87.255.150.117"
    Public Const INGESTATE_PROD2_PORT As String = "4334"

    '-Serveur test pour la continuité de service
    Public Const TELIUM_INGESTATE_INTG_IP As String = "203.0.113.34"
    Public Const TELIUM_INGESTATE_INTG_PORT As String = "4334"

    Public Const TELIUM_P2PEAXIS_IP As String = "91.208.214.34"
    Public Const TELIUM_P2PEAXIS_PORT As String = "7004"

    ''' <summary>
    ''' Same address as TELIUM_P2PEAXIS_IP, and only the port differs. Editing one constant leaves
    ''' the other unchanged.
    ''' </summary>
    Public Const TELIUM_P2PEAXIS2_IP As String = "91.208.214.34"
    Public Const TELIUM_P2PEAXIS2_PORT As String = "7035"

    ''' <summary>
    ''' Same port as TELIUM_RKITL4_PORT, but on a different address.
    ''' </summary>
    Public Const TELIUM_RKITL4_NEW_IP As String = "35.195.97.84"
    Public Const TELIUM_RKITL4_NEW_PORT As String = "7019"

    '-Serveur de télécharement des ressources Telum 
    Public Const TELIUM_RKITL4_IP As String = "91.208.214.34"
    Public Const TELIUM_RKITL4_PORT As String = "7019"

    '-Serveur de récupération des certificats
    Public Const INGETRUST_IP As String = "91.208.214.91"
    Public Const INGETRUST_PORT As String = "12050"

    '-Serveurs Solution TETRA (Terminaux Augmentés)
    Public Const TELIUM_RKITL4_TETRA_IP As String = "87.255.150.117"
    ''' <summary>
    ''' The address equals INGESTATE_PROD2_IP, so only this port sets the two entries apart.
    ''' </summary>
    Public Const TELIUM_RKITL4_TETRA_PORT As String = "6001"

    '#DMP 
    Public Const cNbItemsDMP As Integer = 1
    '-Domaine Paiement Soin (DMP - Serveur Dossier Médical Partagé)
    Public Const DMP_PROD_IP As String = "87.255.150.215"
    Public Const DMP_PROD_PORT As String = "4334"

    '#HELIO
    Public Const cNbItemsHELIO As Integer = 2
    ''' <summary>
    ''' Same address as DIAP_AXIS1_IP but a different port. Each constant must be edited on its own.
    ''' </summary>
    Public Const HELIO_AXIS_IP As String = "91.208.214.1"
    Public Const HELIO_AXIS_PORT As String = "42022"

    '-Serveurs Solution HELIO (Terminaux Apriva 3492)
    Public Const HELIO_ePortal_Name As String = "Helio_ePortal"
    ''' <summary>
    ''' This server has a name, an address and a URL, but no port constant.
    ''' </summary>
    Public Const HELIO_ePortal_IP As String = "91.208.214.21"
    Public Const HELIO_ePortal_URL As String = "eportal.services.ingenico.com"

    '#DIAP 
    Public Const cNbItemsDIAP As Integer = 6
    Public Const DIAP_AXIS1_IP As String = "91.208.214.1"
    Public Const DIAP_AXIS1_PORT As String = "42066"
    ''' <summary>
    ''' Differs from DIAP_AXIS1 only by address, and both use port 42066.
    ''' </summary>
    Public Const DIAP_AXIS2_IP As String = "91.208.214.2"
    Public Const DIAP_AXIS2_PORT As String = "42066"

    '-Serveurs DIAP/PSP (Télécollecte Pharmacie et Optique CMI)
    Public Const DIAP_PSP_Name As String = "DIAPPSP"
    Public Const DIAP_PSP_IP As String = "87.255.144.221"
    Public Const DIAP_PSP_PORT As String = "8443"
    ''' <summary>
    ''' Same address as DIAP_PSP_IP, so this pair differs only by port.
    ''' </summary>
    Public Const DIAP_PSP_IP2 As String = "87.255.144.221"
    Public Const DIAP_PSP_PORT2 As String = "49485"
    Public Const DIAP_PSP_URL As String = "production.simphonie-diapason.com"

    '#VEHIS 
    Public Const VEHIS_DOMAINE As String = "Passerelle monétique VEHIS / iWL350"
    Public Const cNbItemsVEHIS As Integer = 2
    Public Const VEHIS_MNTQ1_IP As String = "194.50.38.45"
    Public Const VEHIS_MNTQ1_PORT As String = "1246"
    Public Const VEHIS_MNTQ2_IP As String = "194.50.38.173"
    Public Const VEHIS_MNTQ2_PORT As String = "1246"

    '#STELLAIR 
    Public Const STELLAIR_DOMAINE As String = "Serveurs Solution STELLAIR (Prium4 / iWL350)"
    Public Const cNbItemsSTELLAIR As Integer = 4
    Public Const STELLAIR_PROD_IP As String = "194.2.6.17"
    Public Const STELLAIR_PROD_PORT As String = "8090"
    Public Const STELLAIR_PROD_URL As String = "terminal.stellair.fr"
    Public Const STELLAIR_PROD_FileName As String = "STELLAIR_PROD"
    Public Const STELLAIR_PILOTE_IP As String = "194.2.23.92"
    Public Const STELLAIR_PILOTE_PORT As String = "8090"
    Public Const STELLAIR_PILOTE_URL As String = "beta.terminal.stellair.fr"
    Public Const STELLAIR_PILOTE_FileName As String = "STELLAIR_PILOTE"

End Module
