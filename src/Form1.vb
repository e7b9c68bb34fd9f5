Imports System.ComponentModel
Imports WMPLib
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Imports System.Net
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Visual Basic compiles each Friend WithEvents field here into a property over a hidden
    ''' backing field. Any method in the form that names one of these fields in a Handles clause is
    ''' wired to whatever instance the field holds at that moment. Until an instance is assigned,
    ''' the field is Nothing and those handlers receive no events.
    ''' </summary>
    Friend WithEvents KAPITALNETWORKToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NITToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents STVToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VOACROATIANToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' Reassigning a WithEvents field detaches Handles-bound handlers from the old item and
    ''' attaches them to the new one. A menu item swapped at run time therefore keeps its click
    ''' handling without any AddHandler call, unlike the WebPage field below.
    ''' </summary>
    Friend WithEvents TVVOXToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VTVToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KAMERABITOLAToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KAMERASKOPJEToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KAMERASTIPToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TVORBISToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ARTTVToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BELLEAMIEToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TVDUGAToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TVINFOToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TVJESENJINToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KANAL9HQToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' Friend access lets other types in the same assembly reach these items, for example to read
    ''' Text or set Checked or Enabled. They are instance members, so that only works through a live
    ''' Form1 instance.
    ''' </summary>
    Friend WithEvents KANAL9ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KANALDToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KOPERNIKUSHQToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KOPERNIKUSLQToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TVLAKIToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TVLAVToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TVLESKOVACToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' Field names must be unique within the class, so a trailing digit such as the 1 here
    ''' separates items that would otherwise share a name. Renaming one breaks every Handles clause
    ''' and every reference that still uses the old name.
    ''' </summary>
    Friend WithEvents MGMCHANNELToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents NTVNISToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TVPALMAToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PANNONRTVHQToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PINKMUSICToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RTKRAGUJEVACHQToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RTKRAGUJEVACToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RTS1ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RTSSATToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RTV1ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RTV2ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RTVCARICINGRADHQToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RTVCITYHQToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RTVKISSHQToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RTVKISSToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TVSOKOToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RETROLOUNGEToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CHANNEL5ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents CHANNEL6ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents SEINFELDToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents STARTREKToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents THAT70SSHOWToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents THECOMEDYNETWORKToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CHANNEL7ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents THEWEATHERCHANNELToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' CHANNEL8ToolStripMenuItem1 and CHANNEL8ToolStripMenuItem2 are two separate items whose names
    ''' differ only in the final digit. A change meant for one must be checked against the right
    ''' field, because the compiler accepts either name.
    ''' </summary>
    Friend WithEvents CHANNEL8ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents CHANNEL9ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents CHANNEL8ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents TVHIToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents XFILESToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' Fields named only by a number after ToolStripMenuItem say nothing about the item they hold.
    ''' To change one safely, find where its Text and click handling are set rather than relying on
    ''' the number.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem35 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem36 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem37 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem38 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem39 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem40 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem41 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem42 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem43 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem44 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem45 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem47 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem48 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem49 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem50 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem51 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem52 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem53 As ToolStripMenuItem
    ''' <summary>
    ''' The numbers in these names do not fix any order. A ToolStripMenuItem appears at its index in
    ''' its owner's Items or DropDownItems collection, so declaring a field earlier or later moves
    ''' nothing on screen.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem57 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem58 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem59 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem60 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem61 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem70 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem73 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem74 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem75 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem76 As ToolStripMenuItem
    ''' <summary>
    ''' The class carries the DesignerGenerated attribute, so the Windows Forms designer regenerates
    ''' these declarations. Hand edits to this part can be overwritten when the form is saved in the
    ''' designer, so items are best added or renamed there.
    ''' </summary>
    Friend WithEvents SECRETSOFTHESUNToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MARSTHEREDPLANETToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents THEMOONToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SPACESHIPEARTHToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents THEMOSTDANGEROUSPLACEINTHEUNIVERSEToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BEYONDTHEBIGBANGToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ALIENMOONSToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ALIENGALAXIESToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ALIENPLANETSToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MYSTERIESOFTHEMOONToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CONSTELLATIONSToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UNEXPLAINEDMYSTERIESToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NEBULASToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GRAVITYToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PARALLELUNIVERSESToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' One method may list several of these fields in a single Handles clause. The sender argument
    ''' then tells which item raised the event, so a shared handler must test sender rather than
    ''' assume a particular item.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem113 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem114 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem115 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem116 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem117 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem118 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem119 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem120 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem121 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem122 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem123 As ToolStripMenuItem
    Friend WithEvents FacebookToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem124 As ToolStripMenuItem
    Friend WithEvents YouTubeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem126 As ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripSeparator only draws a dividing line between neighbouring items. It shows no text
    ''' and is not selectable in the running menu, so handling its events gains nothing.
    ''' </summary>
    Friend WithEvents ToolStripSeparator8 As ToolStripSeparator
    Friend WithEvents TVWEB360ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem127 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem125 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem128 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem67 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem54 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem129 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem130 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem131 As ToolStripMenuItem
    ''' <summary>
    ''' These fields are declared in falling numeric order, 157 down to 146. As with the other
    ''' numbered items, this has no effect on where they appear.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem157 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem156 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem155 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem154 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem153 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem152 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem151 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem150 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem149 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem148 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem147 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem146 As ToolStripMenuItem
    ''' <summary>
    ''' This run also counts down, from 173 to 160. Adding an item in the same style means choosing
    ''' a number no other field in the class uses, because a duplicate name stops the class from
    ''' compiling.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem173 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem172 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem171 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem170 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem169 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem168 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem167 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem166 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem165 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem164 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem163 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem162 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem161 As ToolStripMenuItem
    ''' <summary>
    ''' Every read of a WithEvents field goes through its generated property. Code that uses one of
    ''' these items many times in a row can copy it to a local first, which also avoids seeing a
    ''' reassignment part way through.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem160 As ToolStripMenuItem

    ''' <summary>
    ''' Declared without WithEvents, so no Handles clause can attach to this WebClient's events.
    ''' Handlers must be hooked with AddHandler and unhooked with RemoveHandler. The WebClient is
    ''' made with the form, and every web-page station downloads its page through this one
    ''' instance. The async completion events of WebClient come back on the thread
    ''' that started the call only when that thread has a Windows Forms synchronization context. The
    ''' UI thread has one; a worker thread does not. Code reached from a worker must use Invoke
    ''' before touching any control declared here.
    ''' </summary>
    Private WebPage As New WebClient

#Region "Save And Load FAVORITES!!!"

    ''' <summary>
    ''' Being a Const, this literal is the same at every use inside the class. If saved favourites
    ''' are keyed by APP_NAME and SECTION_NAME, changing either string leaves everything saved
    ''' earlier unread.
    ''' </summary>
    Private Const APP_NAME As String = "SaveRestoreListBox"

    ''' <summary>
    ''' Second part of the same key as APP_NAME, so the same rule applies: keep it stable once data
    ''' has been saved under it.
    ''' </summary>
    Private Const SECTION_NAME As String = "Items"

#End Region

End Class
