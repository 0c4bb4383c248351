#!/bin/sh
# Stand-in for DepoAktar.bat, the link to the depot terminal (a device): on the real machine it hands EntDepo.sdf and
# the Belmevo text files to the handheld through ActiveSync. Here there is no terminal: it does nothing and succeeds,
# so that TORRELOR's run can finish.
exit 0
