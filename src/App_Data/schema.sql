-- The site's database in its plainest form. The start script makes App_Data/PasswordResetPortal.db from it.
CREATE TABLE SecurityGroups (
    SecurityGroupID INTEGER PRIMARY KEY,
    SecurityGroupName TEXT NOT NULL,
    Description TEXT NOT NULL DEFAULT '',
    ADDomainNetBIOS TEXT NOT NULL
);

CREATE TABLE SecurityAdminRoles (
    UserID TEXT NOT NULL,
    RoleName TEXT NOT NULL,
    PRIMARY KEY (UserID, RoleName)
);

CREATE TABLE Auditing (
    AuditID INTEGER PRIMARY KEY,
    UserID TEXT NOT NULL,
    AuditDateTime TEXT NOT NULL DEFAULT CURRENT_TIMESTAMP,
    Description TEXT NOT NULL
);
