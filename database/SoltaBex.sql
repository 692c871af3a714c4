-- SoltaBex database: the tables of SoltaBexDataSet and the four event codes.
CREATE TABLE [dbo].[HOUSEHOLD] (
    [Household_ID]              INT            NOT NULL PRIMARY KEY,
    [Household_LName]           NVARCHAR (50)  NOT NULL,
    [Household_Email]           NVARCHAR (100) NULL,
    [Household_Phone]           NVARCHAR (20)  NULL,
    [Household_Primary_Contact] NVARCHAR (100) NULL
);
GO
CREATE TABLE [dbo].[GYMNAST] (
    [Gymnast_ID]    INT           NOT NULL PRIMARY KEY,
    [Household_ID]  INT           NULL,
    [Gymnast_FName] NVARCHAR (50) NOT NULL,
    [Gymnast_LName] NVARCHAR (50) NOT NULL,
    [Gymnast_DoB]   DATE          NULL,
    CONSTRAINT [fk_HouseholdID] FOREIGN KEY ([Household_ID]) REFERENCES [dbo].[HOUSEHOLD] ([Household_ID])
);
GO
CREATE TABLE [dbo].[LEVEL] (
    [Level_ID]           NVARCHAR (10)  NOT NULL PRIMARY KEY,
    [Level_Number]       INT            NOT NULL,
    [Level_Requirements] NVARCHAR (500) NULL
);
GO
CREATE TABLE [dbo].[GYMNAST_LEVEL] (
    [Gymnast_ID] INT           NOT NULL,
    [Level_ID]   NVARCHAR (10) NOT NULL,
    PRIMARY KEY ([Gymnast_ID], [Level_ID]),
    CONSTRAINT [fk_GymnastID_GymnastLevel] FOREIGN KEY ([Gymnast_ID]) REFERENCES [dbo].[GYMNAST] ([Gymnast_ID]),
    CONSTRAINT [fk_LevelID] FOREIGN KEY ([Level_ID]) REFERENCES [dbo].[LEVEL] ([Level_ID])
);
GO
CREATE TABLE [dbo].[COACH] (
    [Coach_ID]    INT IDENTITY (1, 1) NOT NULL PRIMARY KEY,
    [Coach_FName] NVARCHAR (50)  NOT NULL,
    [Coach_LName] NVARCHAR (50)  NOT NULL,
    [Coach_DoB]   DATE           NOT NULL,
    [Coach_Phone] NCHAR (10)     NOT NULL,
    [Coach_Email] NVARCHAR (100) NOT NULL
);
GO
CREATE TABLE [dbo].[LEVEL_COACH] (
    [Coach_ID]       INT            NOT NULL,
    [Level_ID]       NVARCHAR (10)  NOT NULL,
    [Start_Date]     DATE           NOT NULL,
    [Level_Assigned] INT            NULL,
    [Coach_Duties]   NVARCHAR (200) NOT NULL,
    PRIMARY KEY ([Coach_ID], [Level_ID], [Start_Date]),
    CONSTRAINT [fk_CoachID] FOREIGN KEY ([Coach_ID]) REFERENCES [dbo].[COACH] ([Coach_ID]),
    CONSTRAINT [fk_LevelID_LevelCoach] FOREIGN KEY ([Level_ID]) REFERENCES [dbo].[LEVEL] ([Level_ID])
);
GO
CREATE TABLE [dbo].[PREV_EXPERIENCE] (
    [PrevExp_ID]            INT IDENTITY (1, 1) NOT NULL PRIMARY KEY,
    [Gymnast_ID]            INT           NULL,
    [Gym_Name]              NVARCHAR (50) NOT NULL,
    [Gym_City]              NVARCHAR (50) NOT NULL,
    [Gym_State]             NCHAR (2)     NOT NULL,
    [Gymnast_Start_Date]    DATE          NOT NULL,
    [Gymnast_End_Date]      DATE          NOT NULL,
    [Gymnast_Level_Reached] INT           NOT NULL,
    CONSTRAINT [fk_GymnastID] FOREIGN KEY ([Gymnast_ID]) REFERENCES [dbo].[GYMNAST] ([Gymnast_ID])
);
GO
CREATE TABLE [dbo].[EVENT] (
    [Event_ID] NCHAR (2) NOT NULL PRIMARY KEY
);
GO
CREATE TABLE [dbo].[SCORE] (
    [Score_ID]            INT IDENTITY (1, 1) NOT NULL PRIMARY KEY,
    [Gymnast_ID]          INT            NULL,
    [Event_ID]            NCHAR (2)      NULL,
    [Score]               DECIMAL (5, 3) NOT NULL,
    [Routine_Description] NVARCHAR (500) NOT NULL,
    [Routine_Feedback]    NVARCHAR (500) NOT NULL,
    [Score_Date]          DATE           NOT NULL,
    CONSTRAINT [fk_EventID] FOREIGN KEY ([Event_ID]) REFERENCES [dbo].[EVENT] ([Event_ID]),
    CONSTRAINT [fk_GymnastID_Score] FOREIGN KEY ([Gymnast_ID]) REFERENCES [dbo].[GYMNAST] ([Gymnast_ID])
);
GO
INSERT INTO [dbo].[EVENT] ([Event_ID]) VALUES ('VT'), ('UB'), ('BB'), ('FX');
GO
