#!/usr/bin/env python3
"""Mail servers on 127.0.0.1 for trying the composer; each runs until stopped or for at most --for seconds.

  mailservers.py smtp PORT FOLDER               Python's smtpd; each message received goes into
                                                FOLDER as 1.eml, 2.eml, ...
  mailservers.py pop3 PORT USER PASSWORD FOLDER Debian's dovecot (dovecot-pop3d), POP3 only, no SSL,
                                                one user from a passwd-file; its files go in FOLDER.
"""
import argparse, ctypes, grp, os, pwd, signal, subprocess, sys, time, warnings

def smtp(port, folder):
    with warnings.catch_warnings():
        warnings.simplefilter("ignore", DeprecationWarning)
        import asyncore, smtpd

    class Store(smtpd.SMTPServer):
        def process_message(self, peer, mailfrom, rcpttos, data, **kwargs):
            name = os.path.join(folder, f"{len(os.listdir(folder)) + 1}.eml")
            with open(name + ".part", "wb") as f:
                f.write(data)
            os.rename(name + ".part", name)

    Store(("127.0.0.1", port), None, decode_data=False)
    print(f"SMTP on 127.0.0.1:{port}, messages into {folder}", flush=True)
    while time.monotonic() < deadline:
        asyncore.loop(timeout=0.5, count=1)

def pop3(port, user, password, folder):
    # Mail is kept as a user who may own files: root may not, so as root it is nobody.
    me = pwd.getpwuid(os.geteuid())
    owner = pwd.getpwnam("nobody") if me.pw_uid == 0 else me
    mail = os.path.join(folder, "mail")
    os.makedirs(os.path.join(mail, user), exist_ok=True)
    for d in (mail, os.path.join(mail, user)):
        os.chown(d, owner.pw_uid, owner.pw_gid)
    with open(os.path.join(folder, "users"), "w") as f:
        f.write(f"{user}:{{PLAIN}}{password}\n")
    # Not as root, dovecot runs everything as this user and chroots nothing.
    unprivileged = "" if me.pw_uid == 0 else (
        f"default_internal_user = {me.pw_name}\ndefault_login_user = {me.pw_name}\n"
        f"default_internal_group = {grp.getgrgid(me.pw_gid).gr_name}\n"
        "service anvil {\n  chroot =\n}\nservice pop3-login {\n  chroot =\n}\n")
    conf = os.path.join(folder, "dovecot.conf")
    with open(conf, "w") as f:
        f.write(f"""base_dir = {folder}/run
state_dir = {folder}/state
log_path = {folder}/dovecot.log
protocols = pop3
listen = 127.0.0.1
ssl = no
disable_plaintext_auth = no
auth_failure_delay = 0
mail_location = maildir:{mail}/%u
pop3_uidl_format = %08Xu%08Xv
{unprivileged}passdb {{
  driver = passwd-file
  args = scheme=PLAIN username_format=%u {folder}/users
}}
userdb {{
  driver = static
  args = uid={owner.pw_uid} gid={owner.pw_gid} home={mail}/%u
}}
service pop3-login {{
  inet_listener pop3 {{
    address = 127.0.0.1
    port = {port}
  }}
  inet_listener pop3s {{
    port = 0
  }}
}}
""")
    # Dovecot stops with this script, even when it is killed (PR_SET_PDEATHSIG).
    server = subprocess.Popen(["dovecot", "-F", "-c", conf],
                              preexec_fn=lambda: ctypes.CDLL(None).prctl(1, signal.SIGTERM))
    print(f"POP3 on 127.0.0.1:{port}, user {user}", flush=True)
    try:
        while time.monotonic() < deadline and server.poll() is None:
            time.sleep(0.2)
    finally:
        if server.poll() is None:
            server.terminate()
            server.wait(10)

parser = argparse.ArgumentParser(description=__doc__, formatter_class=argparse.RawDescriptionHelpFormatter)
parser.add_argument("--for", dest="seconds", type=float, default=3600, help="stop after this many seconds")
parser.add_argument("kind", choices=["smtp", "pop3"])
parser.add_argument("args", nargs="+")
options = parser.parse_args()
deadline = time.monotonic() + options.seconds
signal.signal(signal.SIGTERM, lambda *_: sys.exit(0))
folder = os.path.abspath(options.args[-1])
os.makedirs(folder, exist_ok=True)
if options.kind == "smtp":
    smtp(int(options.args[0]), folder)
else:
    pop3(int(options.args[0]), options.args[1], options.args[2], folder)
