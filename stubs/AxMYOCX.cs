// Stand-in for the GARNETOR ActiveX control and its AxHost wrapper (AxGARNETOR.AxMYOCX), which Mono
// cannot host. A plain control with the control's events and the two calls the program makes, each
// read from this machine: a disk's factory serial from sysfs and the first network adapter's MAC.
using System;
using System.IO;
using System.Linq;
using System.Net.NetworkInformation;
using System.Windows.Forms;

namespace AxGARNETOR
{
    public class AxMYOCX : Control
    {
        public event __MYOCX_MouseDownEventHandler MouseDownEvent;

        public event __MYOCX_MouseUpEventHandler MouseUpEvent;

        public event __MYOCX_MouseDblClickEventHandler MouseDblClick;

        public event __MYOCX_TextFindNextClickEventHandler TextFindNextClick;

        public event __MYOCX_TextReplaceClickEventHandler TextReplaceClick;

        // The factory serial of disk number lDisk (0 = first), or "" where the system does not show one.
        public virtual string F_PC_DISK_获取硬盘出厂ID号(ref byte lDisk)
        {
            string[] disks = Directory.Exists("/sys/block")
                ? Directory.GetDirectories("/sys/block").Where(d => Directory.Exists(Path.Combine(d, "device"))).OrderBy(d => d).ToArray()
                : new string[0];
            if (lDisk >= disks.Length)
                return "";
            foreach (string file in new[] { "serial", "device/serial" })
            {
                string path = Path.Combine(disks[lDisk], file);
                if (File.Exists(path))
                    return File.ReadAllText(path).Trim();
            }
            return "";
        }

        // The MAC address of the first network adapter that is not a loopback, as "02-FC-00-00-00-01".
        public virtual string F_NET_获取网卡MAC()
        {
            NetworkInterface adapter = NetworkInterface.GetAllNetworkInterfaces()
                .FirstOrDefault(n => n.NetworkInterfaceType != NetworkInterfaceType.Loopback);
            if (adapter == null)
                return "";
            return string.Join("-", adapter.GetPhysicalAddress().GetAddressBytes().Select(b => b.ToString("X2")));
        }

        internal void RaiseOnMouseDownEvent(object sender, __MYOCX_MouseDownEvent e)
        {
            if (MouseDownEvent != null)
                MouseDownEvent(sender, e);
        }

        internal void RaiseOnMouseUpEvent(object sender, __MYOCX_MouseUpEvent e)
        {
            if (MouseUpEvent != null)
                MouseUpEvent(sender, e);
        }

        internal void RaiseOnMouseDblClick(object sender, __MYOCX_MouseDblClickEvent e)
        {
            if (MouseDblClick != null)
                MouseDblClick(sender, e);
        }

        internal void RaiseOnTextFindNextClick(object sender, __MYOCX_TextFindNextClickEvent e)
        {
            if (TextFindNextClick != null)
                TextFindNextClick(sender, e);
        }

        internal void RaiseOnTextReplaceClick(object sender, __MYOCX_TextReplaceClickEvent e)
        {
            if (TextReplaceClick != null)
                TextReplaceClick(sender, e);
        }
    }
}
