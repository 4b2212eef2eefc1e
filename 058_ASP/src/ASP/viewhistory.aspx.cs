/*
 * Builds the server-side control tree for the lower part of a history-viewing page. This covers an
 * expiry-date row, a notes row, a thin horizontal divider, and a row of Previous, Next and Close
 * buttons. Each private builder creates one control, stores it in the matching page field when the
 * control has an ID, sets its properties, passes it to __PageInspector_SetTraceData and returns
 * it. The builders for ExpiryDateDiv, NotesDiv and BottomHorizLine call their child builders in a
 * fixed sequence and add each result with IParserAccessor.AddParsedSubObject, so the children
 * render in exactly that sequence. Fixed HTML fragments held in LiteralControl instances open and
 * close the table cells and divs around the server controls, so literals and controls must stay
 * interleaved as they are or the rendered HTML ends up with misplaced or unclosed tags.
 */
using System.Web;
using System.Web.UI;
using System.Web.UI.WebControls;
using Telerik.Web.UI;

namespace ASP
{
    public partial class passwords_shared_viewhistory_aspx : global::passwords_Shared_viewhistory
    {
        /// <summary>
        /// Builds the image that sits in the spacer cell between the two expiry-date record cells,
        /// starting out as compare_same.png. DebuggerNonUserCode makes a debugger with Just My Code
        /// enabled step over this builder, as it does for every builder here.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.Image __BuildControlExpiryDateImage()
        {
            System.Web.UI.WebControls.Image __ctrl;
            #line 107 "..\..\shared\viewhistory.aspx"
            // The field is assigned before any property is set, so ExpiryDateImage and the
            // returned control are the same object, and page code that later swaps the image or
            // hides it works through this field.
            this.ExpiryDateImage = new System.Web.UI.WebControls.Image();
            System.Web.UI.WebControls.Image __ctrl1 = this.ExpiryDateImage;
            #line default
            #line hidden
            #line 107 "..\..\shared\viewhistory.aspx"
            // The stylesheet skin is applied before the explicit properties below, so ID, ImageUrl
            // and ImageAlign override any value the skin gives for the same property; moving this
            // call after them would let the skin win instead.
            __ctrl1.ApplyStyleSheetSkin(this.Page);
            #line default
            #line hidden
            
            #line 107 "..\..\shared\viewhistory.aspx"
            // The ID has to stay as it is, since it names the ExpiryDateImage field's control for
            // FindControl lookups and forms part of the client-side id; renaming it here alone
            // breaks those lookups.
            __ctrl1.ID = "ExpiryDateImage";
            
            #line default
            #line hidden
            
            #line 107 "..\..\shared\viewhistory.aspx"
            // The leading tilde is resolved against the application root when the image renders,
            // so the path works no matter how deep the page sits in the site.
            __ctrl1.ImageUrl = "~/images/compare_same.png";
            
            #line default
            #line hidden
            
            #line 107 "..\..\shared\viewhistory.aspx"
            // TextTop lines the top of the image up with the top of the tallest text on the same
            // line, matching the top vertical alignment of the surrounding table cells.
            __ctrl1.ImageAlign = System.Web.UI.WebControls.ImageAlign.TextTop;
            
            #line default
            #line hidden
            __ctrl = __ctrl1;
            
            #line 107 "..\..\shared\viewhistory.aspx"
            // The finished control is handed to __PageInspector_SetTraceData together with a fixed
            // array of values before it is returned; every builder in this class ends with the
            // same kind of call.
            this.__PageInspector_SetTraceData(new object[] {__ctrl1,null,26958,107,false});
            
            #line default
            #line hidden
// The caller, __BuildControlExpiryDateDiv, adds this image as the seventh child of the expiry-date
// container.
return __ctrl1;
        }
        
        #line hidden
        /// <summary>
        /// Builds a literal that closes the spacer cell holding ExpiryDateImage and opens the
        /// second recordColumn cell that ExpiryDate2 fills. It has no ID and no field, so it can
        /// only be reached through its parent's Controls collection.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control131()
        {
            System.Web.UI.LiteralControl __ctrl;
            System.Web.UI.LiteralControl __ctrl1;
            // The text is written out verbatim; the carriage returns and spaces only keep the
            // rendered HTML indented, while vertical-align top keeps cell contents pinned to the
            // top when the record columns differ in height.
            __ctrl1 = new System.Web.UI.LiteralControl("</td>\r\n                        <td style=\"vertical-align: top;\" class=\"recordColumn\">");
            
            #line 84 "..\..\shared\viewhistory.aspx"
            this.__PageInspector_SetTraceData(new object[] {__ctrl1,null,27065,85,true});
            
            #line default
            #line hidden
return __ctrl1;
        }
        
        #line hidden
        /// <summary>
        /// Builds the second expiry-date record cell as a bare div. No children or text are added
        /// here, so it renders empty unless page code fills it through the ExpiryDate2 field.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlExpiryDate2()
        {
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl1;
            // HtmlGenericControl renders whatever tag name it is given; "div" makes it a plain
            // block element that still takes part in server-side code.
            __ctrl1 = new System.Web.UI.HtmlControls.HtmlGenericControl("div");
            this.ExpiryDate2 = __ctrl1;
            
            #line default
            #line hidden
            
            #line 103 "..\..\shared\viewhistory.aspx"
            // ExpiryDate2 is the ID that page code and FindControl use to reach this div.
            __ctrl1.ID = "ExpiryDate2";
            
            #line default
            #line hidden
            
            #line 106 "..\..\shared\viewhistory.aspx"
            // Reports the bare div to __PageInspector_SetTraceData just before returning it to the
            // container builder.
            this.__PageInspector_SetTraceData(new object[] {__ctrl1,null,27150,43,false});
            
            #line default
            #line hidden
return __ctrl1;
        }
        
        #line hidden
        /// <summary>
        /// Builds the literal that closes the second record cell, the table row and the table. It
        /// must stay the last child of ExpiryDateDiv, since anything added after it would fall
        /// outside the table.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control132()
        {
            System.Web.UI.LiteralControl __ctrl;
            System.Web.UI.LiteralControl __ctrl1;
            // Three closing tags in one fragment; removing or reordering them leaves the table
            // opened earlier in ExpiryDateDiv unclosed.
            __ctrl1 = new System.Web.UI.LiteralControl("</td>\r\n                    </tr>\r\n                </table>\r\n            ");
            
            #line 120 "..\..\shared\viewhistory.aspx"
            this.__PageInspector_SetTraceData(new object[] {__ctrl1,null,27193,72,true});
            
            #line default
            #line hidden
return __ctrl1;
        }
        
        #line hidden
        /// <summary>
        /// Builds the outer div for the expiry-date row and fills it with nine children. Because
        /// these are real child controls, setting Visible to false on ExpiryDateDiv suppresses the
        /// whole row at once.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlExpiryDateDiv()
        {
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl1;
            __ctrl1 = new System.Web.UI.HtmlControls.HtmlGenericControl("div");
            // The container is stored in ExpiryDateDiv before its children are built, so the field
            // is already set while the child builders run.
            this.ExpiryDateDiv = __ctrl1;
            
            #line default
            #line hidden
            
            #line 59 "..\..\shared\viewhistory.aspx"
            // ExpiryDateDiv is the ID that page code and FindControl use to reach the whole
            // expiry-date row.
            __ctrl1.ID = "ExpiryDateDiv";
            
            #line default
            #line hidden
            System.Web.UI.LiteralControl __ctrl2;
            #line 59 "..\..\shared\viewhistory.aspx"
            // The builders run in the same sequence the children are added below, so each child
            // field, such as ExpiryDateLabel, ExpiryDateImage or ExpiryDate2, is set by the time
            // this method returns.
            __ctrl2 = this.__BuildControl__control128();
            #line default
            #line hidden
System.Web.UI.WebControls.Label __ctrl3;
            #line 59 "..\..\shared\viewhistory.aspx"
            __ctrl3 = this.__BuildControlExpiryDateLabel();
            #line default
            #line hidden
System.Web.UI.LiteralControl __ctrl4;
            #line 59 "..\..\shared\viewhistory.aspx"
            __ctrl4 = this.__BuildControl__control129();
            #line default
            #line hidden
System.Web.UI.HtmlControls.HtmlGenericControl __ctrl5;
            #line 59 "..\..\shared\viewhistory.aspx"
            __ctrl5 = this.__BuildControlExpiryDate1();
            #line default
            #line hidden
System.Web.UI.LiteralControl __ctrl6;
            #line 59 "..\..\shared\viewhistory.aspx"
            __ctrl6 = this.__BuildControl__control130();
            #line default
            #line hidden
System.Web.UI.WebControls.Image __ctrl7;
            #line 59 "..\..\shared\viewhistory.aspx"
            // ExpiryDateImage is built seventh, between the literal from
            // __BuildControl__control130 and the one from __BuildControl__control131, which places
            // it in the spacer cell.
            __ctrl7 = this.__BuildControlExpiryDateImage();
            #line default
            #line hidden
System.Web.UI.LiteralControl __ctrl8;
            #line 59 "..\..\shared\viewhistory.aspx"
            __ctrl8 = this.__BuildControl__control131();
            #line default
            #line hidden
System.Web.UI.HtmlControls.HtmlGenericControl __ctrl9;
            #line 59 "..\..\shared\viewhistory.aspx"
            __ctrl9 = this.__BuildControlExpiryDate2();
            #line default
            #line hidden
System.Web.UI.LiteralControl __ctrl10;
            #line 59 "..\..\shared\viewhistory.aspx"
            __ctrl10 = this.__BuildControl__control132();
            #line default
            #line hidden
// Children are appended through IParserAccessor.AddParsedSubObject, which puts them into the div's
// Controls collection. Render order is therefore __ctrl2 through __ctrl10 as added: literal,
// ExpiryDateLabel, literal, ExpiryDate1, literal, ExpiryDateImage, __BuildControl__control131's
// cell change, ExpiryDate2, then __BuildControl__control132's table close.
System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(__ctrl1));
            __parser.AddParsedSubObject(__ctrl2);
            
            #line 59 "..\..\shared\viewhistory.aspx"
            __parser.AddParsedSubObject(__ctrl3);
            
            #line default
            #line hidden
            __parser.AddParsedSubObject(__ctrl4);
            
            #line 59 "..\..\shared\viewhistory.aspx"
            __parser.AddParsedSubObject(__ctrl5);
            
            #line default
            #line hidden
            __parser.AddParsedSubObject(__ctrl6);
            
            #line 59 "..\..\shared\viewhistory.aspx"
            __parser.AddParsedSubObject(__ctrl7);
            
            #line default
            #line hidden
            __parser.AddParsedSubObject(__ctrl8);
            
            #line 59 "..\..\shared\viewhistory.aspx"
            __parser.AddParsedSubObject(__ctrl9);
            
            #line default
            #line hidden
            // The closing-table literal is added last; adding another child after it would render
            // outside the table but still inside this div.
            __parser.AddParsedSubObject(__ctrl10);
            
            #line 59 "..\..\shared\viewhistory.aspx"
            // Reports the container only after all nine children are attached.
            this.__PageInspector_SetTraceData(new object[] {__ctrl1,null,26418,853,false});
            
            #line default
            #line hidden
return __ctrl1;
        }
        
        #line hidden
        /// <summary>
        /// Builds a whitespace-only literal; it carries no tags, so it only affects how the
        /// rendered HTML is spaced.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control133()
        {
            System.Web.UI.LiteralControl __ctrl;
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = new System.Web.UI.LiteralControl("\r\n        \r\n            ");
            
            #line 122 "..\..\shared\viewhistory.aspx"
            this.__PageInspector_SetTraceData(new object[] {__ctrl1,null,27271,24,true});
            
            #line default
            #line hidden
return __ctrl1;
        }
        
        #line hidden
        /// <summary>
        /// Builds the literal that opens the notes table: one row whose first cell, with class
        /// fieldColumn, will hold NotesLabel.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control134()
        {
            System.Web.UI.LiteralControl __ctrl;
            System.Web.UI.LiteralControl __ctrl1;
            // Zero cellpadding, zero cellspacing and a zero border remove every gap the table
            // would add, so column widths come only from the fieldColumn, recordColumn and
            // spacerColumn classes.
            __ctrl1 = new System.Web.UI.LiteralControl("\r\n                <table cellpadding=\"0\" cellspacing =\"0\" style=\"border: 0px;\">\r\n                    <tr>\r\n                        <td style=\"vertical-align: top;\" class=\"fieldColumn\">");
            
            #line 126 "..\..\shared\viewhistory.aspx"
            this.__PageInspector_SetTraceData(new object[] {__ctrl1,null,27329,184,true});
            
            #line default
            #line hidden
return __ctrl1;
        }
        
        #line hidden
        /// <summary>
        /// Builds the bold "Notes" caption that sits in the fieldColumn cell of the notes table.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.Label __BuildControlNotesLabel()
        {
            System.Web.UI.WebControls.Label __ctrl;
            #line 135 "..\..\shared\viewhistory.aspx"
            // Assigned to NotesLabel first so page code can reach the same instance that is added
            // to NotesDiv.
            this.NotesLabel = new System.Web.UI.WebControls.Label();
            System.Web.UI.WebControls.Label __ctrl1 = this.NotesLabel;
            #line default
            #line hidden
            #line 135 "..\..\shared\viewhistory.aspx"
            // As with the images, the skin is applied first and the ID and Text set below take
            // precedence over it.
            __ctrl1.ApplyStyleSheetSkin(this.Page);
            #line default
            #line hidden
            
            #line 135 "..\..\shared\viewhistory.aspx"
            __ctrl1.ID = "NotesLabel";
            
            #line default
            #line hidden
            
            #line 135 "..\..\shared\viewhistory.aspx"
            // The caption text is fixed here; page code can still change it through the NotesLabel
            // field before rendering. The bold weight comes from the style attribute set just
            // after.
            __ctrl1.Text = "Notes";
            
            #line default
            #line hidden
            ((System.Web.UI.IAttributeAccessor)(__ctrl1)).SetAttribute("style", "font-weight: 700;");
            __ctrl = __ctrl1;
            
            #line 135 "..\..\shared\viewhistory.aspx"
            // Reports NotesLabel and returns it as the second child of NotesDiv.
            this.__PageInspector_SetTraceData(new object[] {__ctrl1,null,27513,93,false});
            
            #line default
            #line hidden
return __ctrl1;
        }
        
        #line hidden
        /// <summary>
        /// Builds the literal that closes the fieldColumn cell and opens the first recordColumn
        /// cell, where Notes1 goes.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control135()
        {
            System.Web.UI.LiteralControl __ctrl;
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = new System.Web.UI.LiteralControl("</td>\r\n                        <td style=\"vertical-align: top;\" class=\"recordColumn\">");
            
            #line 136 "..\..\shared\viewhistory.aspx"
            this.__PageInspector_SetTraceData(new object[] {__ctrl1,null,27606,85,true});
            
            #line default
            #line hidden
return __ctrl1;
        }
        
        #line hidden
        /// <summary>
        /// Builds the first notes record cell as a bare div with no children, so it renders empty
        /// unless page code fills it through Notes1.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlNotes1()
        {
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl1;
            __ctrl1 = new System.Web.UI.HtmlControls.HtmlGenericControl("div");
            this.Notes1 = __ctrl1;
            
            #line default
            #line hidden
            
            #line 147 "..\..\shared\viewhistory.aspx"
            // Notes1 is the ID that page code and FindControl use to reach this div.
            __ctrl1.ID = "Notes1";
            
            #line default
            #line hidden
            
            #line 150 "..\..\shared\viewhistory.aspx"
            // Reports the div and hands it back to __BuildControlNotesDiv as the fourth child.
            this.__PageInspector_SetTraceData(new object[] {__ctrl1,null,27691,38,false});
            
            #line default
            #line hidden
return __ctrl1;
        }
        
        #line hidden
        /// <summary>
        /// Builds the literal that closes the first record cell and opens the spacerColumn cell
        /// that holds NotesImage, mirroring the layout of the expiry-date row.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control136()
        {
            System.Web.UI.LiteralControl __ctrl;
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = new System.Web.UI.LiteralControl("</td>\r\n                        <td style=\"vertical-align: top;\" class=\"spacerColumn\">");
            
            #line 148 "..\..\shared\viewhistory.aspx"
            this.__PageInspector_SetTraceData(new object[] {__ctrl1,null,27729,85,true});
            
            #line default
            #line hidden
return __ctrl1;
        }
        
        #line hidden
        /// <summary>
        /// Builds the image in the notes spacer column; it starts with the same compare_same.png
        /// icon and TextTop alignment as ExpiryDateImage.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.Image __BuildControlNotesImage()
        {
            System.Web.UI.WebControls.Image __ctrl;
            #line 150 "..\..\shared\viewhistory.aspx"
            // Stored in NotesImage before configuration, so the field and the child added to
            // NotesDiv are the same object.
            this.NotesImage = new System.Web.UI.WebControls.Image();
            System.Web.UI.WebControls.Image __ctrl1 = this.NotesImage;
            #line default
            #line hidden
            #line 150 "..\..\shared\viewhistory.aspx"
            __ctrl1.ApplyStyleSheetSkin(this.Page);
            #line default
            #line hidden
            
            #line 150 "..\..\shared\viewhistory.aspx"
            __ctrl1.ID = "NotesImage";
            
            #line default
            #line hidden
            
            #line 150 "..\..\shared\viewhistory.aspx"
            // Starts from the same image as ExpiryDateImage; any change to one row's icon has to
            // be made separately for the other.
            __ctrl1.ImageUrl = "~/images/compare_same.png";
            
            #line default
            #line hidden
            
            #line 150 "..\..\shared\viewhistory.aspx"
            __ctrl1.ImageAlign = System.Web.UI.WebControls.ImageAlign.TextTop;
            
            #line default
            #line hidden
            __ctrl = __ctrl1;
            
            #line 150 "..\..\shared\viewhistory.aspx"
            // Reports NotesImage and returns it as the sixth child of NotesDiv.
            this.__PageInspector_SetTraceData(new object[] {__ctrl1,null,27814,102,false});
            
            #line default
            #line hidden
return __ctrl1;
        }
        
        #line hidden
        /// <summary>
        /// Builds the literal that closes the spacer cell and opens the second recordColumn cell
        /// for Notes2.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control137()
        {
            System.Web.UI.LiteralControl __ctrl;
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = new System.Web.UI.LiteralControl("</td>\r\n                        <td style=\"vertical-align: top;\" class=\"recordColumn\">");
            
            #line 151 "..\..\shared\viewhistory.aspx"
            this.__PageInspector_SetTraceData(new object[] {__ctrl1,null,27916,85,true});
            
            #line default
            #line hidden
return __ctrl1;
        }
        
        #line hidden
        /// <summary>
        /// Builds the second notes record cell as a bare div, empty unless page code fills it
        /// through Notes2.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlNotes2()
        {
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl1;
            __ctrl1 = new System.Web.UI.HtmlControls.HtmlGenericControl("div");
            // Assigned to Notes2 before the ID is set, so the field is available to later code.
            this.Notes2 = __ctrl1;
            
            #line default
            #line hidden
            
            #line 159 "..\..\shared\viewhistory.aspx"
            __ctrl1.ID = "Notes2";
            
            #line default
            #line hidden
            
            #line 162 "..\..\shared\viewhistory.aspx"
            this.__PageInspector_SetTraceData(new object[] {__ctrl1,null,28001,38,false});
            
            #line default
            #line hidden
return __ctrl1;
        }
        
        #line hidden
        /// <summary>
        /// Builds the literal that closes the last notes cell, the row and the table; like its
        /// expiry-date counterpart it must be added last.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control138()
        {
            System.Web.UI.LiteralControl __ctrl;
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = new System.Web.UI.LiteralControl("</td>\r\n                    </tr>\r\n                </table>\r\n            ");
            
            #line 163 "..\..\shared\viewhistory.aspx"
            this.__PageInspector_SetTraceData(new object[] {__ctrl1,null,28039,72,true});
            
            #line default
            #line hidden
return __ctrl1;
        }
        
        #line hidden
        /// <summary>
        /// Builds the outer div for the notes row with the same nine-child layout as ExpiryDateDiv:
        /// label cell, first record cell, spacer cell with image, second record cell.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlNotesDiv()
        {
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl1;
            __ctrl1 = new System.Web.UI.HtmlControls.HtmlGenericControl("div");
            this.NotesDiv = __ctrl1;
            
            #line default
            #line hidden
            
            #line 134 "..\..\shared\viewhistory.aspx"
            // NotesDiv is the ID that page code and FindControl use to reach the whole notes row.
            __ctrl1.ID = "NotesDiv";
            
            #line default
            #line hidden
            System.Web.UI.LiteralControl __ctrl2;
            #line 134 "..\..\shared\viewhistory.aspx"
            // The opening-table literal is built first and, below, added first, because every
            // later child sits inside the table it opens.
            __ctrl2 = this.__BuildControl__control134();
            #line default
            #line hidden
System.Web.UI.WebControls.Label __ctrl3;
            #line 134 "..\..\shared\viewhistory.aspx"
            __ctrl3 = this.__BuildControlNotesLabel();
            #line default
            #line hidden
System.Web.UI.LiteralControl __ctrl4;
            #line 134 "..\..\shared\viewhistory.aspx"
            __ctrl4 = this.__BuildControl__control135();
            #line default
            #line hidden
System.Web.UI.HtmlControls.HtmlGenericControl __ctrl5;
            #line 134 "..\..\shared\viewhistory.aspx"
            __ctrl5 = this.__BuildControlNotes1();
            #line default
            #line hidden
System.Web.UI.LiteralControl __ctrl6;
            #line 134 "..\..\shared\viewhistory.aspx"
            __ctrl6 = this.__BuildControl__control136();
            #line default
            #line hidden
System.Web.UI.WebControls.Image __ctrl7;
            #line 134 "..\..\shared\viewhistory.aspx"
            __ctrl7 = this.__BuildControlNotesImage();
            #line default
            #line hidden
System.Web.UI.LiteralControl __ctrl8;
            #line 134 "..\..\shared\viewhistory.aspx"
            __ctrl8 = this.__BuildControl__control137();
            #line default
            #line hidden
System.Web.UI.HtmlControls.HtmlGenericControl __ctrl9;
            #line 134 "..\..\shared\viewhistory.aspx"
            __ctrl9 = this.__BuildControlNotes2();
            #line default
            #line hidden
System.Web.UI.LiteralControl __ctrl10;
            #line 134 "..\..\shared\viewhistory.aspx"
            __ctrl10 = this.__BuildControl__control138();
            #line default
            #line hidden
// Worked sequence of the nine children: open table and fieldColumn cell, NotesLabel, switch to
// recordColumn, Notes1, switch to spacerColumn, NotesImage, switch to recordColumn, Notes2, close
// table. Each literal closes exactly the cell the one before it opened.
System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(__ctrl1));
            __parser.AddParsedSubObject(__ctrl2);
            
            #line 134 "..\..\shared\viewhistory.aspx"
            __parser.AddParsedSubObject(__ctrl3);
            
            #line default
            #line hidden
            __parser.AddParsedSubObject(__ctrl4);
            
            #line 134 "..\..\shared\viewhistory.aspx"
            __parser.AddParsedSubObject(__ctrl5);
            
            #line default
            #line hidden
            __parser.AddParsedSubObject(__ctrl6);
            
            #line 134 "..\..\shared\viewhistory.aspx"
            __parser.AddParsedSubObject(__ctrl7);
            
            #line default
            #line hidden
            __parser.AddParsedSubObject(__ctrl8);
            
            #line 134 "..\..\shared\viewhistory.aspx"
            __parser.AddParsedSubObject(__ctrl9);
            
            #line default
            #line hidden
            // The closing-table literal from __BuildControl__control138 is the last child, so the
            // table closes before NotesDiv does.
            __parser.AddParsedSubObject(__ctrl10);
            
            #line 134 "..\..\shared\viewhistory.aspx"
            // Reports NotesDiv after all children are attached.
            this.__PageInspector_SetTraceData(new object[] {__ctrl1,null,27295,822,false});
            
            #line default
            #line hidden
return __ctrl1;
        }
        
        #line hidden
        /// <summary>
        /// Builds a whitespace-only literal; it adds no tags.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control139()
        {
            System.Web.UI.LiteralControl __ctrl;
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = new System.Web.UI.LiteralControl("\r\n                              \r\n            ");
            
            #line 166 "..\..\shared\viewhistory.aspx"
            this.__PageInspector_SetTraceData(new object[] {__ctrl1,null,28117,46,true});
            
            #line default
            #line hidden
return __ctrl1;
        }
        
        #line hidden
        /// <summary>
        /// Builds the literal that starts the divider row: an empty 155px spacer, a 300px div whose
        /// top border draws the left half of the line, and an open 20px div that will hold Image1.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control140()
        {
            System.Web.UI.LiteralControl __ctrl;
            System.Web.UI.LiteralControl __ctrl1;
            // Under default content-box sizing the left segment spans 300 + 5 + 3 = 308px, the
            // middle div 20 + 5 = 25px, and the right segment built by __BuildControl__control141
            // 299 + 6 + 3 = 308px. Both line halves therefore come out equal on either side of the
            // middle gap.
            __ctrl1 = new System.Web.UI.LiteralControl("\r\n                <div style=\"float: left; width: 155px; height: 1px;\"></div>\r\n                <div style=\"float: left; width: 300px; height: 1px; border-top: 1px solid #abc8e7; padding-left: 5px; padding-right: 3px;\"></div>\r\n                <div style=\"float: left; width: 20px; padding-left: 5px;\">");
            
            #line 168 "..\..\shared\viewhistory.aspx"
            this.__PageInspector_SetTraceData(new object[] {__ctrl1,null,28245,300,true});
            
            #line default
            #line hidden
return __ctrl1;
        }
        
        #line hidden
        /// <summary>
        /// Builds a 1x1 pixel spacer image that floats left inside the 20px middle div of the
        /// divider, keeping that div from collapsing.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.WebControls.Image __BuildControlImage1()
        {
            System.Web.UI.WebControls.Image __ctrl;
            #line 169 "..\..\shared\viewhistory.aspx"
            // Stored in Image1 before configuration, so the field and the child added to
            // BottomHorizLine are the same object.
            this.Image1 = new System.Web.UI.WebControls.Image();
            System.Web.UI.WebControls.Image __ctrl1 = this.Image1;
            #line default
            #line hidden
            #line 169 "..\..\shared\viewhistory.aspx"
            __ctrl1.ApplyStyleSheetSkin(this.Page);
            #line default
            #line hidden
            
            #line 169 "..\..\shared\viewhistory.aspx"
            __ctrl1.ID = "Image1";
            
            #line default
            #line hidden
            
            #line 169 "..\..\shared\viewhistory.aspx"
            // spacer.gif is only a placeholder graphic; the explicit 1px width and height below
            // fix its size no matter what the file contains.
            __ctrl1.ImageUrl = "~/images/spacer.gif";
            
            #line default
            #line hidden
            
            #line 169 "..\..\shared\viewhistory.aspx"
            __ctrl1.ImageAlign = System.Web.UI.WebControls.ImageAlign.TextTop;
            #line default
            #line hidden
            
            #line 169 "..\..\shared\viewhistory.aspx"
            // Width and Height are set as pixel units, so the spacer renders at exactly 1x1
            // pixels.
            __ctrl1.Width = new System.Web.UI.WebControls.Unit(1D, System.Web.UI.WebControls.UnitType.Pixel);
            
            #line default
            #line hidden
            
            #line 169 "..\..\shared\viewhistory.aspx"
            __ctrl1.Height = new System.Web.UI.WebControls.Unit(1D, System.Web.UI.WebControls.UnitType.Pixel);
            
            #line default
            #line hidden
            ((System.Web.UI.IAttributeAccessor)(__ctrl1)).SetAttribute("style", "float: left;");
            __ctrl = __ctrl1;
            
            #line 169 "..\..\shared\viewhistory.aspx"
            // Reports Image1 and returns it as the middle child of BottomHorizLine.
            this.__PageInspector_SetTraceData(new object[] {__ctrl1,null,28545,134,false});
            
            #line default
            #line hidden
return __ctrl1;
        }
        
        #line hidden
        /// <summary>
        /// Builds the literal that closes the 20px middle div opened by __BuildControl__control140
        /// and adds the 299px bordered right half of the divider.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control141()
        {
            System.Web.UI.LiteralControl __ctrl;
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = new System.Web.UI.LiteralControl("</div>\r\n                <div style=\"float: left; width: 299px; height: 1px; border-top: 1px solid #abc8e7; padding-left: 6px; padding-right: 3px;\"></div>\r\n            ");
            
            #line 171 "..\..\shared\viewhistory.aspx"
            this.__PageInspector_SetTraceData(new object[] {__ctrl1,null,28679,167,true});
            
            #line default
            #line hidden
return __ctrl1;
        }
        
        #line hidden
        /// <summary>
        /// Builds the divider container: a 1px-high div padded 10px on the left whose three
        /// children draw a split horizontal line.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlBottomHorizLine()
        {
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl1;
            __ctrl1 = new System.Web.UI.HtmlControls.HtmlGenericControl("div");
            // Assigned to BottomHorizLine before the ID and style are set, so page code reaches
            // the same instance, for example to hide the divider.
            this.BottomHorizLine = __ctrl1;
            
            #line default
            #line hidden
            
            #line 200 "..\..\shared\viewhistory.aspx"
            __ctrl1.ID = "BottomHorizLine";
            
            #line default
            #line hidden
            ((System.Web.UI.IAttributeAccessor)(__ctrl1)).SetAttribute("style", "height: 1px; padding-left: 10px;");
            System.Web.UI.LiteralControl __ctrl2;
            #line 200 "..\..\shared\viewhistory.aspx"
            __ctrl2 = this.__BuildControl__control140();
            #line default
            #line hidden
System.Web.UI.WebControls.Image __ctrl3;
            #line 200 "..\..\shared\viewhistory.aspx"
            __ctrl3 = this.__BuildControlImage1();
            #line default
            #line hidden
System.Web.UI.LiteralControl __ctrl4;
            #line 200 "..\..\shared\viewhistory.aspx"
            __ctrl4 = this.__BuildControl__control141();
            #line default
            #line hidden
// Render order is __BuildControl__control140's opening fragment, then Image1, then
// __BuildControl__control141's closing fragment. Image1 therefore lands inside the 20px div, and
// swapping the order would leave that div unclosed.
System.Web.UI.IParserAccessor __parser = ((System.Web.UI.IParserAccessor)(__ctrl1));
            __parser.AddParsedSubObject(__ctrl2);
            
            #line 200 "..\..\shared\viewhistory.aspx"
            __parser.AddParsedSubObject(__ctrl3);
            
            #line default
            #line hidden
            __parser.AddParsedSubObject(__ctrl4);
            
            #line 200 "..\..\shared\viewhistory.aspx"
            // Reports BottomHorizLine after its three children are attached.
            this.__PageInspector_SetTraceData(new object[] {__ctrl1,null,28163,689,false});
            
            #line default
            #line hidden
return __ctrl1;
        }
        
        #line hidden
        /// <summary>
        /// Builds the literal that opens a centered div, padded 20px on top and 75px on the left,
        /// which holds the button row.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control142()
        {
            System.Web.UI.LiteralControl __ctrl;
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = new System.Web.UI.LiteralControl("\r\n\r\n             <div style=\"text-align: center; padding-top: 20px; padding-left: 75px;\">\r\n                ");
            
            #line 242 "..\..\shared\viewhistory.aspx"
            this.__PageInspector_SetTraceData(new object[] {__ctrl1,null,28852,107,true});
            
            #line default
            #line hidden
return __ctrl1;
        }
        
        #line hidden
        /// <summary>
        /// Configures the Icon object the Previous button already owns rather than creating a new
        /// one. It must receive PreviousButton.Icon, after that button exists, for the settings to
        /// take effect.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control143(Telerik.Web.UI.RadButtonIcon __ctrl)
        {
            
            #line 243 "..\..\shared\viewhistory.aspx"
            // The primary icon slot puts button_previous.png before the button text.
            __ctrl.PrimaryIconUrl = "~/images/button_previous.png";
            
            #line default
            #line hidden
            
            #line 251 "..\..\shared\viewhistory.aspx"
            // The icon is offset 6px from the top and 10px from the left edge of the button.
            __ctrl.PrimaryIconTop = new System.Web.UI.WebControls.Unit(6D, System.Web.UI.WebControls.UnitType.Pixel);
            
            #line default
            #line hidden
            
            #line 253 "..\..\shared\viewhistory.aspx"
            __ctrl.PrimaryIconLeft = new System.Web.UI.WebControls.Unit(10D, System.Web.UI.WebControls.UnitType.Pixel);
            
            #line default
            #line hidden
        }
        
        #line hidden
        /// <summary>
        /// Builds the Previous button as a Telerik RadButton. No server click handler is attached
        /// here, so any handling has to be wired up elsewhere through the PreviousButton field.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadButton __BuildControlPreviousButton()
        {
            Telerik.Web.UI.RadButton __ctrl;
            #line 243 "..\..\shared\viewhistory.aspx"
            this.PreviousButton = new Telerik.Web.UI.RadButton();
            Telerik.Web.UI.RadButton __ctrl1 = this.PreviousButton;
            #line default
            #line hidden
            #line 243 "..\..\shared\viewhistory.aspx"
            // The skin is applied first so that the Skin, Text and Icon settings below override
            // it.
            __ctrl1.ApplyStyleSheetSkin(this.Page);
            #line default
            #line hidden
            
            #line 243 "..\..\shared\viewhistory.aspx"
            __ctrl1.ID = "PreviousButton";
            
            #line default
            #line hidden
            
            #line 246 "..\..\shared\viewhistory.aspx"
            // Metro is selected by name; all three buttons use the same skin so they look alike.
            __ctrl1.Skin = "Metro";
            
            #line default
            #line hidden
            
            #line 248 "..\..\shared\viewhistory.aspx"
            __ctrl1.Text = "Previous";
            
            #line default
            #line hidden
            
            #line 61 "..\..\shared\viewhistory.aspx"
            // The icon is configured after Text and Skin, by passing the button's own Icon object
            // to __BuildControl__control143.
            this.__BuildControl__control143(__ctrl1.Icon);
            
            #line default
            #line hidden
            __ctrl = __ctrl1;
            
            #line 243 "..\..\shared\viewhistory.aspx"
            // Reports PreviousButton and returns it.
            this.__PageInspector_SetTraceData(new object[] {__ctrl1,null,28959,197,false});
            
            #line default
            #line hidden
return __ctrl1;
        }
        
        #line hidden
        /// <summary>
        /// Builds a whitespace-only literal placed between buttons; it adds no tags.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control144()
        {
            System.Web.UI.LiteralControl __ctrl;
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = new System.Web.UI.LiteralControl("\r\n                ");
            
            #line 255 "..\..\shared\viewhistory.aspx"
            this.__PageInspector_SetTraceData(new object[] {__ctrl1,null,29156,18,true});
            
            #line default
            #line hidden
return __ctrl1;
        }
        
        #line hidden
        /// <summary>
        /// Configures the Next button's icon in the secondary slot and positions it from the right
        /// edge, where the Previous button uses the primary slot positioned from the left.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private void __BuildControl__control145(Telerik.Web.UI.RadButtonIcon __ctrl)
        {
            
            #line 256 "..\..\shared\viewhistory.aspx"
            __ctrl.SecondaryIconUrl = "~/images/button_next.png";
            
            #line default
            #line hidden
            
            #line 264 "..\..\shared\viewhistory.aspx"
            // 6px from the top matches the Previous icon, so both arrows sit at the same height.
            __ctrl.SecondaryIconTop = new System.Web.UI.WebControls.Unit(6D, System.Web.UI.WebControls.UnitType.Pixel);
            
            #line default
            #line hidden
            
            #line 266 "..\..\shared\viewhistory.aspx"
            // 5px from the right edge, compared with 10px from the left for the Previous icon.
            __ctrl.SecondaryIconRight = new System.Web.UI.WebControls.Unit(5D, System.Web.UI.WebControls.UnitType.Pixel);
            
            #line default
            #line hidden
        }
        
        #line hidden
        /// <summary>
        /// Builds the Next button with the Metro skin and a trailing arrow icon; like
        /// PreviousButton it gets no click handler here.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadButton __BuildControlNextButton()
        {
            Telerik.Web.UI.RadButton __ctrl;
            #line 256 "..\..\shared\viewhistory.aspx"
            // Stored in NextButton first so page code can reach the same instance.
            this.NextButton = new Telerik.Web.UI.RadButton();
            Telerik.Web.UI.RadButton __ctrl1 = this.NextButton;
            #line default
            #line hidden
            #line 256 "..\..\shared\viewhistory.aspx"
            __ctrl1.ApplyStyleSheetSkin(this.Page);
            #line default
            #line hidden
            
            #line 256 "..\..\shared\viewhistory.aspx"
            __ctrl1.ID = "NextButton";
            
            #line default
            #line hidden
            
            #line 259 "..\..\shared\viewhistory.aspx"
            __ctrl1.Skin = "Metro";
            
            #line default
            #line hidden
            
            #line 261 "..\..\shared\viewhistory.aspx"
            __ctrl1.Text = "Next";
            
            #line default
            #line hidden
            
            #line 69 "..\..\shared\viewhistory.aspx"
            // The icon is configured by passing NextButton's own Icon object to
            // __BuildControl__control145, after the other properties are set.
            this.__BuildControl__control145(__ctrl1.Icon);
            
            #line default
            #line hidden
            __ctrl = __ctrl1;
            
            #line 256 "..\..\shared\viewhistory.aspx"
            this.__PageInspector_SetTraceData(new object[] {__ctrl1,null,29174,191,false});
            
            #line default
            #line hidden
return __ctrl1;
        }
        
        #line hidden
        /// <summary>
        /// Builds another whitespace-only literal between buttons.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control146()
        {
            System.Web.UI.LiteralControl __ctrl;
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = new System.Web.UI.LiteralControl("\r\n                ");
            
            #line 267 "..\..\shared\viewhistory.aspx"
            this.__PageInspector_SetTraceData(new object[] {__ctrl1,null,29365,18,true});
            
            #line default
            #line hidden
return __ctrl1;
        }
        
        #line hidden
        /// <summary>
        /// Builds the Close button, which has no icon and no server click handler; its only
        /// behavior here is a client-side handler name.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private Telerik.Web.UI.RadButton __BuildControlCloseButton()
        {
            Telerik.Web.UI.RadButton __ctrl;
            #line 268 "..\..\shared\viewhistory.aspx"
            // Stored in CloseButton first so page code can reach the same instance.
            this.CloseButton = new Telerik.Web.UI.RadButton();
            Telerik.Web.UI.RadButton __ctrl1 = this.CloseButton;
            #line default
            #line hidden
            #line 268 "..\..\shared\viewhistory.aspx"
            __ctrl1.ApplyStyleSheetSkin(this.Page);
            #line default
            #line hidden
            
            #line 268 "..\..\shared\viewhistory.aspx"
            __ctrl1.ID = "CloseButton";
            
            #line default
            #line hidden
            
            #line 269 "..\..\shared\viewhistory.aspx"
            __ctrl1.Skin = "Metro";
            
            #line default
            #line hidden
            
            #line 270 "..\..\shared\viewhistory.aspx"
            __ctrl1.Text = "Close";
            
            #line default
            #line hidden
            
            #line 271 "..\..\shared\viewhistory.aspx"
            // OnClientClicked holds the name of a JavaScript function that the button calls in the
            // browser after a click; Close_Window has to be defined in script the page loads for
            // the handler to run.
            __ctrl1.OnClientClicked = "Close_Window";
            
            #line default
            #line hidden
            __ctrl = __ctrl1;
            
            #line 268 "..\..\shared\viewhistory.aspx"
            // Reports CloseButton and returns it.
            this.__PageInspector_SetTraceData(new object[] {__ctrl1,null,29383,128,false});
            
            #line default
            #line hidden
return __ctrl1;
        }
        
        #line hidden
        /// <summary>
        /// Builds a whitespace-only literal after the Close button.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control147()
        {
            System.Web.UI.LiteralControl __ctrl;
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = new System.Web.UI.LiteralControl("\r\n                 \r\n                ");
            
            #line 274 "..\..\shared\viewhistory.aspx"
            this.__PageInspector_SetTraceData(new object[] {__ctrl1,null,29511,37,true});
            
            #line default
            #line hidden
return __ctrl1;
        }
        
        #line hidden
        /// <summary>
        /// Builds a 1x1 pixel relatively positioned div with no content; its ID lets page or client
        /// code find it.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.HtmlControls.HtmlGenericControl __BuildControlbottomPositionDiv()
        {
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl;
            System.Web.UI.HtmlControls.HtmlGenericControl __ctrl1;
            __ctrl1 = new System.Web.UI.HtmlControls.HtmlGenericControl("div");
            // Assigned to bottomPositionDiv before the ID and style are set.
            this.bottomPositionDiv = __ctrl1;
            
            #line default
            #line hidden
            
            #line 278 "..\..\shared\viewhistory.aspx"
            __ctrl1.ID = "bottomPositionDiv";
            
            #line default
            #line hidden
            ((System.Web.UI.IAttributeAccessor)(__ctrl1)).SetAttribute("style", "height: 1px; width: 1px; position: relative;");
            
            #line 280 "..\..\shared\viewhistory.aspx"
            // Reports the empty div and returns it.
            this.__PageInspector_SetTraceData(new object[] {__ctrl1,null,29548,102,false});
            
            #line default
            #line hidden
return __ctrl1;
        }
        
        #line hidden
        /// <summary>
        /// Builds the literal that closes two divs: first the centered button row opened by
        /// __BuildControl__control142, then an enclosing div. It therefore has to be the last of
        /// these children.
        /// </summary>
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        private System.Web.UI.LiteralControl __BuildControl__control148()
        {
            System.Web.UI.LiteralControl __ctrl;
            System.Web.UI.LiteralControl __ctrl1;
            __ctrl1 = new System.Web.UI.LiteralControl("\r\n            </div>\r\n\r\n             \r\n        </div>\r\n       ");
            
            #line 282 "..\..\shared\viewhistory.aspx"
            this.__PageInspector_SetTraceData(new object[] {__ctrl1,null,29650,62,true});
            
            #line default
            #line hidden
return __ctrl1;
        }
    }
}
