#!/bin/sh
# Stand-in for the cash-drawer script the till starts (001 Fprincipal7.CajonYHojas.vb, aperturacajonraw)
# after a payment or from the "Abrir Cajón" button. There is no drawer here: each opening is
# recorded as one line with the time in $HOME/opencajon.log.
log="$HOME/opencajon.log"
echo "$(date '+%Y-%m-%d %H:%M:%S') cajon abierto" >> "$log"
