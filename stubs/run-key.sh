#!/bin/sh
# Stand-in for the Windows registry's HKEY_CURRENT_USER\SOFTWARE\Microsoft\Windows\CurrentVersion\Run
# key, which Windows always has and Mono's registry store lacks (so Options_Frm's OpenSubKey of it
# returns Nothing). It creates that key, empty, in Mono's store under $HOME; Mono keeps a key as a
# folder of its lower-cased path.
mkdir -p "$HOME/.mono/registry/CurrentUser/software/microsoft/windows/currentversion/run"
