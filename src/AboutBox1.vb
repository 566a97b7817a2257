Public NotInheritable Class AboutBox1

    ''' <summary>
    ''' Runs once when the form loads, before it appears. Every label it touches is overwritten
    ''' here, so any text set on those controls in the designer is never seen at run time.
    ''' </summary>
    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set the title of the form.
        Dim applicationTitle As String
        ' Visual Basic's string comparison treats Nothing as equal to "", so a missing title and
        ' an empty title both take the fallback branch.
        If My.Application.Info.Title <> "" Then
            ' A non-empty title is used exactly as stored, with no trimming or extension handling.
            applicationTitle = My.Application.Info.Title
        Else
            ' Used only when the assembly has no title. The last dot and what follows are dropped,
            ' so "Norlevo.Client" would show as "Norlevo".
            applicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        ' The caption is the chosen title after a fixed prefix. A title of "Inventory" gives the
        ' caption "About Inventory".
        Me.Text = String.Format("About {0}", applicationTitle)
        ' Initialize all of the text displayed on the About Box.
        Me.LabelProductName.Text = My.Application.Info.ProductName
        Me.LabelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        ' This label is named for the company, but it gets a fixed phrase rather than the
        ' assembly's company value.
        Me.LabelCompanyName.Text = "All Rights Reserved"
        ' Each element is one paragraph or heading of the text. The empty strings become blank
        ' lines once the loop below adds a line break after every element. That spacing separates
        ' the numbered sections and their lettered items.
        Dim license As String() = {"END-USER LICENSE AGREEMENT FOR NORLEVO", _
                                   "", _
                                   "PLEASE READ THE TERMS AND CONDITIONS OF THIS LICENSE AGREEMENT CAREFULLY BEFORE USING THIS SOFTWARE", _
                                   "", _
                                   "NORLEVO Systems End-User License Agreement ('EULA') is a legal agreement between you (either an individual or a single entity) and NORLEVO Systems for the NORLEVO Systems software product identified above which may include associated software components, media, printed materials, and 'online' or electronic documentation ('SOFTWARE PRODUCT').", _
                                   "", _
                                   "By installing, copying, or otherwise using the SOFTWARE PRODUCT, you agree to be bound by the terms of this EULA.", _
                                   "", _
                                   "This license agreement represents the entire agreement concerning the software between you and NORLEVO Systems, (referred to as 'licenser'), and it supersedes any prior proposal, representation, or understanding between the parties. If you do not agree to the terms of this EULA, do not install or use the SOFTWARE PRODUCT.", _
                                   "", _
                                   "The SOFTWARE PRODUCT is protected by copyright laws and international copyright treaties, as well as other intellectual property laws and treaties. The SOFTWARE PRODUCT is licensed, not sold.", _
                                   "", _
                                   "1. GRANT OF LICENSE.", _
                                   "", _
                                   "The SOFTWARE PRODUCT is licensed as follows:", _
                                   "", _
                                   "(a) Installation and Use.", _
                                   "NORLEVO Systems grants you the right to install and use copies of the SOFTWARE PRODUCT on your computer running a validly licensed copy of the operating system for which the SOFTWARE PRODUCT was designed.", _
                                   "(b) Backup Copies.", _
                                   "You may also make copies of the SOFTWARE PRODUCT as may be necessary for backup and archival purposes.", _
                                   "", _
                                   "2. DESCRIPTION OF OTHER RIGHTS AND LIMITATIONS.", _
                                   "", _
                                   "(a) Maintenance of Copyright Notices.", _
                                   "You must not remove or alter any copyright notices on any and all copies of the SOFTWARE PRODUCT.", _
                                   "(b) Distribution.", _
                                   "You may not distribute registered copies of the SOFTWARE PRODUCT to third parties. Non registered versions available for download from NORLEVO Systems' websites may be freely distributed.", _
                                   "(c) Prohibition on Reverse Engineering, De compilation, and Disassembly.", _
                                   "You may not reverse engineer, decompile, or disassemble the SOFTWARE PRODUCT, except and only to the extent that such activity is expressly permitted by applicable law notwithstanding this limitation.", _
                                   "(d) Rental.", _
                                   "You may not rent, lease, or lend the SOFTWARE PRODUCT.", _
                                   "(e) Support Services.", _
                                   "NORLEVO Systems may provide you with support services related to the SOFTWARE PRODUCT ('Support Services'). Any supplemental software code provided to you as part of the Support Services shall be considered part of the SOFTWARE PRODUCT and subject to the terms and conditions of this EULA.", _
                                   "(f) Compliance with Applicable Laws.", _
                                   "You must comply with all applicable laws regarding use of the SOFTWARE PRODUCT.", _
                                   "", _
                                   "3. TERMINATION", _
                                   "", _
                                   "Without prejudice to any other rights, NORLEVO Systems may terminate this EULA if you fail to comply with the terms and conditions of this EULA. In such event, you must destroy all copies of the SOFTWARE PRODUCT in your possession.", _
                                   "", _
                                   "4. COPYRIGHT", _
                                   "", _
                                   "All title, including but not limited to copyrights, in and to the SOFTWARE PRODUCT and any copies thereof are owned by NORLEVO Systems or its suppliers. All title and intellectual property rights in and to the content which may be accessed through use of the SOFTWARE PRODUCT is the property of the respective content owner and may be protected by applicable copyright or other intellectual property laws and treaties. This EULA grants you no rights to use such content. All rights not expressly granted are reserved by NORLEVO Systems.", _
                                   "", _
                                   "5. NO WARRANTIES", _
                                   "", _
                                   "NORLEVO Systems expressly disclaims any warranty for the SOFTWARE PRODUCT. The SOFTWARE PRODUCT is provided 'As Is' without any express or implied warranty of any kind, including but not limited to any warranties of merchantability, non infringement, or fitness of a particular purpose. NORLEVO Systems does not warrant or assume responsibility for the accuracy or completeness of any information, text, graphics, links or other items contained within the SOFTWARE PRODUCT. NORLEVO Systems makes no warranties respecting any harm that may be caused by the transmission of a computer virus, worm, time bomb, logic bomb, or other such computer program. NORLEVO Systems further expressly disclaims any warranty or representation to Authorized Users or to any third party.", _
                                   "", _
                                   "6. LIMITATION OF LIABILITY", _
                                   "", _
                                   "In no event shall NORLEVO Systems be liable for any damages (including, without limitation, lost profits, business interruption, or lost information) rising out of 'Authorized Users' use of or inability to use the SOFTWARE PRODUCT, even if NORLEVO Systems has been advised of the possibility of such damages. In no event will NORLEVO Systems be liable for loss of data or for indirect, special, incidental, consequential (including lost profit), or other damages based in contract, tort or otherwise. NORLEVO Systems shall have no liability with respect to the content of the SOFTWARE PRODUCT or any part thereof, including but not limited to errors or omissions contained therein, libel, infringements of rights of publicity, privacy, trademark rights, business interruption, personal injury and loss of privacy, moral rights or the disclosure of confidential information."}
        ' The box is cleared first because the loop only appends. Without this step, any designer
        ' text would stay in front of the license.
        Me.TextBoxDescription.Text = ""
        ' GetUpperBound(0) is the last valid index, so the loop from 0 covers every element,
        ' including the final paragraph. The loop variable's type is inferred as Integer.
        For i = 0 To license.GetUpperBound(0)
            ' Appending vbCrLf after each element gives the line break a multiline TextBox shows
            ' as a new line. For example, "3. TERMINATION" followed by "" shows the heading, then
            ' an empty line, before the next paragraph. The finished text also ends with one
            ' trailing line break.
            Me.TextBoxDescription.Text += license(i) + vbCrLf

        Next
    End Sub

    ''' <summary>
    ''' This is the only way the code offers to dismiss the dialog. It does not set a result value
    ''' before closing.
    ''' </summary>
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        ' Closing ends this form instance, and the usual closing events still fire. Showing a new
        ' instance would run the Load handler again and rebuild all of the text.
        Me.Close()
    End Sub

End Class
