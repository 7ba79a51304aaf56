#!/bin/sh
# Stand-in for Internet Explorer, which this machine lacks. Installed at
# "/Program Files/Internet Explorer/IExplore.exe", where Mono looks for the forms'
# "C:\Program Files\Internet Explorer\IExplore.exe". It records each address it is asked to open
# by appending it to $IEXPLORE_LOG (default $HOME/iexplore.log), and prints it.
log="${IEXPLORE_LOG:-$HOME/iexplore.log}"
for address in "$@"; do
    printf '%s\n' "$address" >> "$log"
    printf '%s\n' "$address"
done
