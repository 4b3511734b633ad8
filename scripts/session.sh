# Sourced by start.sh and test.sh: the environment MOBIL runs in here.
# The code reads "12,50" as a number (tr-TR) and writes paths with backslashes (MONO_IOMAP).
export LANG=tr_TR.UTF-8 MONO_IOMAP=all

# Print preview needs an installed printer: cupsd with a cups-pdf queue, when there is none.
if ! lpstat -d 2>/dev/null | grep -q ':'; then
    pgrep -x cupsd >/dev/null || cupsd
    for i in $(seq 50); do lpstat -r 2>/dev/null | grep -q 'is running' && break; sleep 0.1; done
    lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_noopt.ppd
    lpadmin -d PDF
fi

# A display: Xvfb when there is none.
if [ -z "${DISPLAY:-}" ]; then
    export DISPLAY=:97
    pgrep -f "Xvfb $DISPLAY" >/dev/null || { Xvfb "$DISPLAY" -screen 0 800x600x24 >/dev/null 2>&1 & sleep 1; }
fi
