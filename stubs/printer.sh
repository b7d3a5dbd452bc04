#!/usr/bin/env bash
# Printer stand-in: no printer device is here, so Debian's CUPS holds one print queue, Plotter,
# from the HP DesignJet 4000 model PPD that cups-filters ships (A0 to A5, trays Manual and ROLL).
# Mono's PrinterSettings reads printers, paper sizes and trays from it. Nothing is printed, so the
# device URI is never used. One queue only: Mono caches paper lists per process (see README).
set -e
lpstat -r 2>/dev/null | grep -q "is running" || cupsd
for i in $(seq 50); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 0.2; done
lpstat -p Plotter >/dev/null 2>&1 || lpadmin -p Plotter -E -v file:///dev/null -m drv:///cupsfilters.drv/dsgnjt4000pcl.ppd
