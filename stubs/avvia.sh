#!/bin/bash
# Avvio del programma sotto Mono.
#   bash stubs/avvia.sh          fuori linea (Setting.ini [PLC] OnLine=0, come viene consegnato)
#   bash stubs/avvia.sh online   in linea con il PLC simulato dietro il pty di [PLC] PortName; il file
#                                di stato del PLC è $PLC_STATO (righe DMnnnn=valore), le trame ricevute
#                                vanno in $PLC_LOG.
# Senza display usa Xvfb con openbox: senza window manager Mono non attiva le finestre.
set -e
cd "$(dirname "$0")/.."
RADICE=$PWD
PROGRAMMA=$RADICE/src/bin/Debug/net48
dotnet build src/Pressurizzazione.vbproj -v q -nologo
dotnet build stubs/Avvio/Avvio.vbproj -v q -nologo
COMANDO="mono $RADICE/stubs/Avvio/bin/Debug/net48/Avvio.exe $PROGRAMMA/Pressurizzazione.exe"
export MONO_IOMAP=all
export FONTCONFIG_FILE=$RADICE/stubs/caratteri/fonts.conf
sed -i 's/^OnLine=1/OnLine=0/' "$PROGRAMMA/Setting.ini"

if [ "$1" = online ]; then
    dotnet build stubs/PlcSimulato/PlcSimulato.vbproj -v q -nologo
    gcc -shared -fPIC -o stubs/shim/porta_pty.so stubs/shim/porta_pty.c -ldl
    PORTA=$(sed -n 's/^PortName=//p' "$PROGRAMMA/Setting.ini" | tr -d '\r')
    PLC_STATO=${PLC_STATO:-$RADICE/stato-plc.txt}
    PLC_LOG=${PLC_LOG:-$RADICE/plc.log}
    touch "$PLC_STATO"
    socat pty,link="$PORTA",raw,echo=0 EXEC:"mono $RADICE/stubs/PlcSimulato/bin/Debug/net48/PlcSimulato.exe $PLC_STATO" 2>"$PLC_LOG" &
    PLC=$!
    sed -i 's/^OnLine=0/OnLine=1/' "$PROGRAMMA/Setting.ini"
    trap 'kill $PLC 2>/dev/null' EXIT
    sleep 1
    COMANDO="env LD_PRELOAD=$RADICE/stubs/shim/porta_pty.so $COMANDO"
fi

if [ -n "$DISPLAY" ]; then
    $COMANDO
else
    # Mono chiede di massimizzare frmHome, ma openbox non massimizza una finestra senza MaximizeBox: la
    # regola qui sotto la mette almeno in 0,0 (Mono la metterebbe in 22,22, oltre il bordo destro).
    # frmHome è TopMost: i MsgBox, che hanno lo stesso titolo, vanno nello stesso strato, sopra di lei.
    sed 's|^</applications>|<application title="Pressurizzazione"><position force="yes"><x>0</x><y>0</y></position><layer>above</layer></application>&|' \
        /etc/xdg/openbox/rc.xml > "$PROGRAMMA/openbox.xml"
    xvfb-run -a -s "-screen 0 1920x1080x24" bash -c "openbox --config-file $PROGRAMMA/openbox.xml & $COMANDO"
fi
