namespace AxGARNETOR
{
    
    
    /// <summary>
    /// Receives calls through the __MYOCX event interface and forwards each one as an event raised
    /// on the owning AxMYOCX.
    /// </summary>
    public class AxMYOCXEventMulticaster : GARNETOR.__MYOCX
    {
        
        private AxMYOCX parent;
        
        public AxMYOCXEventMulticaster(AxMYOCX parent)
        {
            // parent is also passed as the sender of every raised event.
            this.parent = parent;
        }
        
        public virtual void TextReplaceClick(ref string sFindNext, ref string sReplaceNext, ref bool bReplaceAll, ref bool bMatchCase, ref bool bWholeWord)
        {
            AxGARNETOR.__MYOCX_TextReplaceClickEvent e = new AxGARNETOR.__MYOCX_TextReplaceClickEvent(sFindNext, sReplaceNext, bReplaceAll, bMatchCase, bWholeWord);
            this.parent.RaiseOnTextReplaceClick(this.parent, e);
            // Copy-back runs after the raise, so values the handlers changed on e reach the
            // component through the ref parameters. Without it, those edits are lost.
            sFindNext = e.sFindNext;
            sReplaceNext = e.sReplaceNext;
            bReplaceAll = e.bReplaceAll;
            bMatchCase = e.bMatchCase;
            bWholeWord = e.bWholeWord;
        }
        
        public virtual void TextFindNextClick(ref string sFindNext, ref bool bDown, ref bool bMatchCase, ref bool bWholeWord)
        {
            AxGARNETOR.__MYOCX_TextFindNextClickEvent e = new AxGARNETOR.__MYOCX_TextFindNextClickEvent(sFindNext, bDown, bMatchCase, bWholeWord);
            this.parent.RaiseOnTextFindNextClick(this.parent, e);
            sFindNext = e.sFindNext;
            bDown = e.bDown;
            bMatchCase = e.bMatchCase;
            bWholeWord = e.bWholeWord;
        }
        
        public virtual void MouseUp(ref short button, ref int id)
        {
            // Same wrap, raise and copy-back order, so handlers can change button and id.
            AxGARNETOR.__MYOCX_MouseUpEvent e = new AxGARNETOR.__MYOCX_MouseUpEvent(button, id);
            this.parent.RaiseOnMouseUpEvent(this.parent, e);
            button = e.button;
            id = e.id;
        }
        
        public virtual void MouseDblClick(ref short button, ref int id)
        {
            AxGARNETOR.__MYOCX_MouseDblClickEvent e = new AxGARNETOR.__MYOCX_MouseDblClickEvent(button, id);
            this.parent.RaiseOnMouseDblClick(this.parent, e);
            button = e.button;
            id = e.id;
        }
        
        public virtual void MouseDown(ref short button, ref int id)
        {
            AxGARNETOR.__MYOCX_MouseDownEvent e = new AxGARNETOR.__MYOCX_MouseDownEvent(button, id);
            this.parent.RaiseOnMouseDownEvent(this.parent, e);
            button = e.button;
            id = e.id;
        }
    }
}
