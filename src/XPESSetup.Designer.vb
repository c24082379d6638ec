Partial Class XPESsetup
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
	Friend WithEvents lblTitle1 As System.Windows.Forms.Label
	Friend WithEvents lblTitle2 As System.Windows.Forms.Label
	Friend WithEvents RTB1 As System.Windows.Forms.RichTextBox
	Friend WithEvents btnCancel As System.Windows.Forms.Button
	Friend WithEvents btnTools As System.Windows.Forms.Button
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents lblTitel3 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(XPESsetup))
		Me.PictureBox1 = New System.Windows.Forms.PictureBox()
		Me.lblTitle1 = New System.Windows.Forms.Label()
		Me.lblTitle2 = New System.Windows.Forms.Label()
		Me.RTB1 = New System.Windows.Forms.RichTextBox()
		Me.btnCancel = New System.Windows.Forms.Button()
		Me.btnTools = New System.Windows.Forms.Button()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.lblTitel3 = New System.Windows.Forms.Label()
		Me.SuspendLayout()
		'
		'PictureBox1
		'
		Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
		Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New System.Drawing.Size(232, 24)
		Me.PictureBox1.TabIndex = 0
		Me.PictureBox1.TabStop = False
		'
		'lblTitle1
		'
		Me.lblTitle1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTitle1.Location = New System.Drawing.Point(8, 24)
		Me.lblTitle1.Name = "lblTitle1"
		Me.lblTitle1.Size = New System.Drawing.Size(368, 24)
		Me.lblTitle1.TabIndex = 1
		Me.lblTitle1.Text = "Windows XP Embedded Supplemental Toolkit"
		'
		'lblTitle2
		'
		Me.lblTitle2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTitle2.Location = New System.Drawing.Point(8, 40)
		Me.lblTitle2.Name = "lblTitle2"
		Me.lblTitle2.Size = New System.Drawing.Size(192, 16)
		Me.lblTitle2.TabIndex = 2
		Me.lblTitle2.Text = "Tools Release 2"
		'
		'RTB1
		'
		Me.RTB1.Location = New System.Drawing.Point(16, 104)
		Me.RTB1.Name = "RTB1"
		Me.RTB1.Size = New System.Drawing.Size(480, 176)
		Me.RTB1.TabIndex = 3
		Me.RTB1.Text = "END-USER LICENSE AGREEMENT FOR WELRAZO DEVICES SOFTWARE  " & ChrW(10) & ChrW(10) & "IMPORTANT-READ CAREFULLY: This End-User License Agreem" & _
		"ent (""EULA"") is a legal agreement between you (either an individual or a single en" & _
		"tity) and WELRAZO Devices, LLC (""WELRAZO Devices"") for th" & _
		"e WELRAZO Devices software product accompanying this EULA, which inc" & _
		"ludes computer software and may include associated media, printed materials, and " & _
		"online or electronic documentation (""SOFTWARE PRODUCT""). By installing, copying, " & _
		"or otherwise using the SOFTWARE PRODUCT, you agree to be bound by the terms of th" & _
		"is EULA. If you do not agree to the terms of this EULA, do not install, copy, or " & _
		"use the SOFTWARE PRODUCT." & ChrW(10) & ChrW(10) & "1. GRANT OF LICENSE" & ChrW(10) & "In consideration of your payment of app" & _
		"licable license fees, WELRAZO Devices hereby grants to you, and you " & _
		"accept, a nonexclusive, nontransferable license for a SINGLE SOFTWARE DEVELOPER t" & _
		"o install, use, and display a single copy of the SOFTWARE PRODUCT. You may move t" & _
		"he SOFTWARE PRODUCT from one computer to another, and the SOFTWARE PRODUCT may be" & _
		" resident on more than one computer at any one time as long as it is only for the" & _
		" use of a SINGLE SOFTWARE DEVELOPER. If you purchase a site license for the SOFTWA" & _
		"RE PRODUCT (""Site License""), then the EULA extends to include all software develo" & _
		"pers within the purchasing organization and located at the same business address " & _
		"or who from time to time telecommute from home or other locations external to the" & _
		" business address." & ChrW(10) & ChrW(10) & "You may use the SOFTWARE PRODUCT for the purpose of developing your own s" & _
		"oftware applications, in accordance with the terms of this EULA. A copy of the SO" & _
		"FTWARE PRODUCT may be made for archival or backup purposes as long as it contains" & _
		" all the original SOFTWARE PRODUCT proprietary notices. You may not sublicense, re" & _
		"nt, distribute, lease or otherwise transfer or assign any or all of your rights i" & _
		"n the SOFTWARE PRODUCT. You may use the SOFTWARE PRODUCT solely in its original fo" & _
		"rm, and may not change, alter or modify the SOFTWARE PRODUCT, translate, reverse " & _
		"assemble, reverse compile, disassemble, or in any way reverse engineer the SOFTWA" & _
		"RE PRODUCT. If bug fixes, enhancements, or updates to the SOFTWARE PRODUCT or new" & _
		" versions of the SOFTWARE PRODUCT are made available to and are obtained by you, " & _
		"then they shall become part of the SOFTWARE PRODUCT and governed by the terms of " & _
		"this EULA. WELRAZO Devices reserves all rights not expressly granted" & _
		" to you in this EULA. Notwithstanding the foregoing, you may assign your rights i" & _
		"n the SOFTWARE PRODUCT to any individual or entity that you merge with or into or" & _
		" that acquires substantially all of your assets or stock." & ChrW(10) & ChrW(10) & "2. RIGHTS IN SOFTWARE PRODUCT" & ChrW(10) & "You acknowledge t" & _
		"hat the SOFTWARE PRODUCT and any copies, regardless of the form or media in which" & _
		" the original or copies may exist, are the sole and exclusive property of WELRAZO Dev" & _
		"ices; by accepting this EULA, you do not become the owner of the " & _
		"SOFTWARE PRODUCT recorded on the media. You further acknowledge that the SOFTWARE " & _
		"PRODUCT, including the code, logic and structure of the SOFTWARE PRODUCT, contain" & _
		" valuable trade secrets belonging to WELRAZO Devices. You agree to se" & _
		"cure and protect the SOFTWARE PRODUCT consistent with the maintenance of WELRAZO Dev" & _
		"ices’ rights in the SOFTWARE PRODUCT, as set forth in this EULA." & ChrW(10) & ChrW(10) & "3. COPYRIG" & _
		"HT" & ChrW(10) & "All title and copyrights in and to the SOFTWARE PRODUCT (including but not lim" & _
		"ited to any images and text incorporated into the SOFTWARE PRODUCT), the accompan" & _
		"ying printed materials, and any copies of the SOFTWARE PRODUCT are owned by WELRAZO D" & _
		"evices or its suppliers. The SOFTWARE PRODUCT is protected by co" & _
		"pyright laws and international treaty provisions. Therefore, you must treat the S" & _
		"OFTWARE PRODUCT like any other copyrighted material. " & "  You may not copy the p" & _
		"rinted materials, if any, accompanying the SOFTWARE PRODUCT." & ChrW(10) & ChrW(10) & "4. CREATING APP" & _
		"LICATIONS" & ChrW(10) & "You may freely distribute your own applications that use the SOFTWARE PRO" & _
		"DUCT as a runtime component (""Applications"") without payment to WELRAZO Dev" & _
		"ices, if and only if the Applications: (a) contain only the runtime compon" & _
		"ent of the SOFTWARE PRODUCT; and (b) contain no modifications to the SOFTWARE PRO" & _
		"DUCT (including alterations to the original proprietary notices); and (c) do not " & _
		"provide substantially the same functionality as the SOFTWARE PRODUCT or have as o" & _
		"ne of their purposes to build other software that would compete with the SOFTWARE" & _
		" PRODUCT; and (d) do not reproduce or distribute any portion of the documentation" & _
		" for the SOFTWARE PRODUCT or document the Application in a manner that identifies" & _
		" the programmatic interface to the SOFTWARE PRODUCT; and (e) are subject to a lice" & _
		"nse agreement that (i) limits Application end-users use of the SOFTWARE PRODUCT t" & _
		"o a runtime component, (ii) restricts the Application end-user from changing, alt" & _
		"ering or modifying the SOFTWARE PRODUCT, creating derivative works, translations," & _
		" reverse assembling, reverse compiling, disassembling, or in any way reverse engi" & _
		"neering the SOFTWARE PRODUCT, and (iii) prevents the Application end-user from su" & _
		"blicensing, renting, distributing, leasing or otherwise transferring or assigning" & _
		" any portion of the SOFTWARE PRODUCT other than as specifically permitted in this" & _
		" EULA." & ChrW(10) & ChrW(10) & "5. SAMPLE APPLICATIONS" & ChrW(10) & "Solely with respect to those portions of the SOF" & _
		"TWARE PRODUCT identified as sample code (""Sample Code""), WELRAZO Dev" & _
		"ices also grants you the right to use and modify the Sample Code for the sole p" & _
		"urposes of designing, developing, and testing software product(s), and to reprodu" & _
		"ce and distribute the Sample Code, along with any modifications thereof, provided" & _
		" that you agree to: (A) distribute the Sample Code only in conjunction with and a" & _
		"s a part of a software application product or Web page developed by you that adds" & _
		" significant and primary functionality or design to the Sample Code (""Applicatio" & _
		"n""); (B) not use WELRAZO Devices’ name, logo, or trademarks to marke" & _
		"t the Application; (C) include a valid copyright notice on the Application; (D) i" & _
		"ndemnify, hold harmless, and defend WELRAZO Devices from and against" & _
		" any claims or lawsuits, including attorney's fees, that arise or result from the" & _
		" use or distribution of the Application; (E) not permit further distribution of t" & _
		"he Sample Code by your end user." & ChrW(10) & ChrW(10) & "6. TERM" & ChrW(10) & "This EULA shall be perpetual " & _
		"unless you fail to observe any of its terms, in which case it shall terminate imm" & _
		"ediately, and without additional prior notice, provided, however, that copies of " & _
		"the runtime component of the SOFTWARE PRODUCT that are part of the Applications l" & _
		"icensed to third parties may be retained by such licensed third parties in accord" & _
		"ance with this EULA. Upon termination or expiration of this EULA, you shall destr" & _
		"oy the original and all copies, complete or partial, of the SOFTWARE PRODUCT, and " & _
		"shall not access such media for the purpose of recovering any of the SOFTWARE PRO" & _
		"DUCT. The terms of Sections 2, 3, 7, 8, 9, 10, 11, 12, 13 and 14 shall survive te" & _
		"rmination of this EULA." & ChrW(10) & ChrW(10) & "7. U.S. GOVERNMENT RESTRICTED RIGHTS" & ChrW(10) & "The SOFTWARE PRODUCT and do" & _
		"cumentation are provided with RESTRICTED RIGHTS. Use, duplication, or disclosure " & _
		"by the Government is subject to restrictions as set forth in subparagraph (c)(1)(" & _
		"ii) of the Rights in Technical Data and Computer Software clause at DFARS 252.227" & _
		"-7013 or subparagraphs (c)(1) and (2) of the Commercial Computer Software-Restric" & _
		"ted Rights at 48 CFR 52.227-19, as applicable. Manufacturer is WELRAZO Devices" & _
		"/100 Example Way #1/Sample City Ca /00000/USA." & ChrW(10) & ChrW(10) & "8. EXPORT RESTRI" & _
		"CTIONS" & ChrW(10) & "You agree that neither you nor your customers intend to or will, directly o" & _
		"r indirectly, export or transmit (i) the SOFTWARE PRODUCT or related documentation" & _
		" and technical data or (ii) your software product, or process, or service that is" & _
		" the direct product of the SOFTWARE PRODUCT, to any country to which such export " & _
		"or transmission is restricted by any applicable U.S. regulation or statute, witho" & _
		"ut the prior written consent, if required, of the Bureau of Export Administration" & _
		" of the U.S. Department of Commerce, or such other governmental entity as may have" & _
		" jurisdiction over such export or transmission." & ChrW(10) & ChrW(10) & "9. DISCLAIMER OF WARRANTY" & ChrW(10) & "THE" & _
		" SOFTWARE PRODUCT IS PROVIDED ""AS-IS,"" WITHOUT WARRANTY OF ANY KIND, AND ANY USE O" & _
		"F THE SOFTWARE PRODUCT IS AT YOUR OWN RISK.  TO THE MAXIMUM EXTENT PERMITTED BY A" & _
		"PPLICABLE LAW, WELRAZO DEVICES AND ITS SUPPLIERS DISCLAIM ALL WARRAN" & _
		"TIES AND CONDITIONS, EITHER EXPRESS OR IMPLIED, INCLUDING, BUT NOT LIMITED TO, IM" & _
		"PLIED WARRANTIES AND CONDITIONS OF MERCHANTABILITY, FITNESS FOR A PARTICULAR PURP" & _
		"OSE, TITLE, AND NON-INFRINGEMENT, WITH REGARD TO THE SOFTWARE PRODUCT." & ChrW(10) & ChrW(10) & "10. " & _
		"LIMITATION ON LIABILITY" & ChrW(10) & "To the maximum extent permitted by applicable law, in no e" & _
		"vent shall WELRAZO Devices or its suppliers be liable for any specia" & _
		"l, incidental, indirect, or consequential damages whatsoever (including, without " & _
		"limitation, damages for loss of business profits, business interruption, loss of " & _
		"business information, or any other pecuniary loss) arising out of the use of or i" & _
		"nability to use the SOFTWARE PRODUCT, even if WELRAZO Devices has bee" & _
		"n advised of the possibility of such damages. In no event shall WELRAZO Dev" & _
		"ices’ liability exceed the price paid to WELRAZO Devices for t" & _
		"he SOFTWARE PRODUCT." & ChrW(10) & ChrW(10) & "11. INDEMNIFICATION" & ChrW(10) & "You hereby agree to indemnify S" & _
		"JJ Devices and its officers, directors, employees, agents, and r" & _
		"epresentatives from each and every demand, claim, loss, liability, or damage of a" & _
		"ny kind, including actual attorneys fees, whether in tort or contract, that it or" & _
		" any of them may incur by reason of, or arising out of, any claim which is made b" & _
		"y any third party with respect to any breach or violation of this EULA by you or " & _
		"any claims based on the SOFTWARE PRODUCT included therein." & ChrW(10) & ChrW(10) & "12. ENTIRE AGREEMENT" & ChrW(10) & "YOU" & _
		" ACKNOWLEDGE THAT YOU HAVE READ THIS LICENSE, UNDERSTAND IT, AND AGREE TO BE BOUN" & _
		"D BY ITS TERMS AND CONDITIONS. YOU ALSO AGREE THAT THIS LICENSE IS THE COMPLETE A" & _
		"ND EXCLUSIVE STATEMENT OF THE AGREEMENT BETWEEN WELRAZO DEVICES AND " & _
		"YOU, WHICH SUPERSEDES ANY PROPOSAL, PRIOR AGREEMENT, OR LICENSE, ORAL OR WRITTEN," & _
		" AND ANY OTHER COMMUNICATIONS RELATING TO THE SUBJECT MATTER OF THIS EULA." & ChrW(10) & ChrW(10) & "13. MI" & _
		"SCELLANEOUS" & ChrW(10) & "If any term of this EULA shall be found invalid, the term shall be mo" & _
		"dified or omitted to the extent necessary, and the remainder of the EULA shall co" & _
		"ntinue in full effect." & ChrW(10) & ChrW(10) & "14. GOVERNING LAW" & ChrW(10) & "This EULA will be governed" & _
		" by the laws in force in the State of California, USA and all disputes shall have" & _
		" exclusive venue in the federal and state courts in California and both parties c" & _
		"onsent to the jurisdiction of these courts. " & ChrW(10) & ChrW(10) & ""
		'
		'btnCancel
		'
		Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnCancel.Location = New System.Drawing.Point(384, 360)
		Me.btnCancel.Name = "btnCancel"
		Me.btnCancel.Size = New System.Drawing.Size(104, 32)
		Me.btnCancel.TabIndex = 4
		Me.btnCancel.Text = "&Done"
		'
		'btnTools
		'
		Me.btnTools.Image = CType(resources.GetObject("btnTools.Image"), System.Drawing.Image)
		Me.btnTools.Location = New System.Drawing.Point(40, 320)
		Me.btnTools.Name = "btnTools"
		Me.btnTools.Size = New System.Drawing.Size(48, 40)
		Me.btnTools.TabIndex = 7
		'
		'Label1
		'
		Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(104, 328)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(224, 16)
		Me.Label1.TabIndex = 8
		Me.Label1.Text = "Install Tools Release 2"
		'
		'lblTitel3
		'
		Me.lblTitel3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTitel3.Location = New System.Drawing.Point(16, 80)
		Me.lblTitel3.Name = "lblTitel3"
		Me.lblTitel3.Size = New System.Drawing.Size(296, 16)
		Me.lblTitel3.TabIndex = 9
		Me.lblTitel3.Text = "By installing the software you agree to the following:"
		'
		'XPESsetup
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(512, 430)
		Me.Controls.Add(Me.lblTitel3)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.btnTools)
		Me.Controls.Add(Me.btnCancel)
		Me.Controls.Add(Me.RTB1)
		Me.Controls.Add(Me.lblTitle2)
		Me.Controls.Add(Me.lblTitle1)
		Me.Controls.Add(Me.PictureBox1)
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "XPESsetup"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "XPES Setup"
		Me.ResumeLayout(False)

	End Sub

End Class
