// Stand-in for AxEldaTor.AxOman, the ActiveX wrapper of the handheld terminals' OCX: the OCX and its
// radio device can't be had here. Only the calls Handys makes (OmanTerminal) are present. There is
// no device behind it: each call is kept, in order, as the text of what would go to the terminal,
// and convertoem turns text into the terminal's OEM code page (850).
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using System.Text;

namespace AxEldaTor
{
    public class AxOman
    {
        private readonly List<string> _sent = new List<string>();

        /// <summary>What was sent to the terminal, one "name(arg,arg…)" line per call.</summary>
        public IList<string> Sent { get { return _sent; } }

        private void Send(string name, params object[] args)
        {
            _sent.Add(name + "(" + string.Join(",", args.Select(a => Convert.ToString(a, CultureInfo.InvariantCulture))) + ")");
        }

        public string convertoem(object text)
        {
            Encoding oem = Encoding.GetEncoding(850);
            byte[] bytes = oem.GetBytes(Convert.ToString(text, CultureInfo.InvariantCulture) ?? "");
            return new string(bytes.Select(b => (char)b).ToArray());
        }

        public void clrscr() { Send("clrscr"); }
        public void SysMode(object mode) { Send("SysMode", mode); }
        public void TouchEnable() { Send("TouchEnable"); }
        public void getstringmode() { Send("getstringmode"); }
        public void omprint(string text) { Send("omprint", text); }
        public void printoem(string text) { Send("printoem", text); }
        public void tlocate(object x, object y) { Send("tlocate", x, y); }
        public void FontProp(object a, object b, object c) { Send("FontProp", a, b, c); }
        public void setwindow(object a, object b, object c, object d) { Send("setwindow", a, b, c, d); }
        public void poly(object a, object b) { Send("poly", a, b); }
        public void TouchStart(object a, object b, object c, object d) { Send("TouchStart", a, b, c, d); }
        public void TouchStop() { Send("TouchStop"); }
        public void ListfileOpen(object a) { Send("ListfileOpen", a); }
        public void SetListType(object a, object b, object c, object d) { Send("SetListType", a, b, c, d); }
        public void ListfileClose() { Send("ListfileClose"); }
        public void ListfileShow(object a, object b, object c, int d) { Send("ListfileShow", a, b, c, d); }
        public void DonOpenDynamicListFile(object a) { Send("DonOpenDynamicListFile", a); }
        public void SetEntryType(object a, object b, object c, object d) { Send("SetEntryType", a, b, c, d); }
        public void getstring(object a, object b, object c) { Send("getstring", a, b, c); }
        public void TouchReset() { Send("TouchReset"); }
        public void MsgBox(object a, object b, object c) { Send("MsgBox", a, b, c); }
        public void GetNumber(object a, object b) { Send("GetNumber", a, b); }
        public void toggleline(object a) { Send("toggleline", a); }
        public void ExtGraphicsShape(object a, object b, object c, object d, object e, object f, object g, object h) { Send("ExtGraphicsShape", a, b, c, d, e, f, g, h); }
        public void graphiclocate(object a, object b) { Send("graphiclocate", a, b); }
        public void TouchRect(object a, object b, object c, object d, object e, object f, object g, object h) { Send("TouchRect", a, b, c, d, e, f, g, h); }
        public void repeatsequence(object a, object b) { Send("repeatsequence", a, b); }
        public void TouchButton(object a, object b, object c, object d, object e, object f) { Send("TouchButton", a, b, c, d, e, f); }
        public void GraphicLocateRel(object a, object b) { Send("GraphicLocateRel", a, b); }
        public void Sound(object a) { Send("Sound", a); }
        public void initkeyboard(object a) { Send("initkeyboard", a); }
        public void InitToolbar(object a) { Send("InitToolbar", a); }
        public void SendSequenceHEX(object a) { Send("SendSequenceHEX", a); }
        public void SendSequence(string a) { Send("SendSequence", a); }
        public void runmacro(object a) { Send("runmacro", a); }
        public void Euro() { Send("Euro"); }
        public void SetDefaultString(object a, object b) { Send("SetDefaultString", a, b); }
        public void ScreenPushpop(object a) { Send("ScreenPushpop", a); }
        public void usetransparent(object a) { Send("usetransparent", a); }
        public void InitMenuCardPart1(object a) { Send("InitMenuCardPart1", a); }
        public void InitMenuCardPart2(object a) { Send("InitMenuCardPart2", a); }
        public void InitMenuCard(object a) { Send("InitMenuCard", a); }
        public void RamdiskFormat() { Send("RamdiskFormat"); }
        public void ExtGraphicsShowIcon(object a, object b, object c, object d, object e, object f) { Send("ExtGraphicsShowIcon", a, b, c, d, e, f); }
        public void DiskIoFopen(object a, object b, object c) { Send("DiskIoFopen", a, b, c); }
        public void DiskIoFwrite(object a) { Send("DiskIoFwrite", a); }
        public void enablepoweroff() { Send("enablepoweroff"); }
        public void flushkeyboard() { Send("flushkeyboard"); }
        public void rpoly(object a, object b) { Send("rpoly", a, b); }
        public void DefWindow(object a, object b, object c, object d, object e) { Send("DefWindow", a, b, c, d, e); }
        public void MsgWindow(object a, object b) { Send("MsgWindow", a, b); }
    }
}
