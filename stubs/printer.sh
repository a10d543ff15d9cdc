#!/usr/bin/env bash
# Stand-in for the A4 printer (発注書): starts CUPS and makes Debian's cups-pdf printer "PDF" the default;
# prints land as PDF files (see /etc/cups/cups-pdf.conf, usually ~/PDF or /var/spool/cups-pdf/ANONYMOUS).
# Its PPD gets one paper source, since the program reads PaperSources(0).
pgrep -x cupsd >/dev/null || /usr/sbin/cupsd
for i in 1 2 3 4 5 6 7 8 9 10; do lpstat -r >/dev/null 2>&1 && break; sleep 1; done
if ! lpoptions -p PDF -l 2>/dev/null | grep -q InputSlot; then
  sed '/^\*OpenUI \*PageSize/i *OpenUI *InputSlot/Media Source: PickOne\n*OrderDependency: 20 AnySetup *InputSlot\n*DefaultInputSlot: Auto\n*InputSlot Auto/Auto: ""\n*CloseUI: *InputSlot' \
    /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd > /tmp/rgctrl-pdf.ppd
  lpadmin -p PDF -E -v cups-pdf:/ -P /tmp/rgctrl-pdf.ppd 2>/dev/null || exit 1
fi
lpadmin -d PDF
